Imports System.Reflection

''' <summary>
''' The main window with its Load (the licence gate) left out, so that tests open the forms behind
''' the gate directly.
''' </summary>
Public Class MainWindowBehindGate
    Inherits VoiceTalkMDI

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    End Sub
End Class

Public Module TestHelpers

    ''' <summary>The program's default instances of its engine and main window.</summary>
    Public ReadOnly Property Engine As MainForm
        Get
            Return VoiceTalk.My.MyProject.Forms.MainForm
        End Get
    End Property

    Public ReadOnly Property MainWindow As VoiceTalkMDI
        Get
            Return VoiceTalk.My.MyProject.Forms.VoiceTalkMDI
        End Get
    End Property

    ''' <summary>
    ''' A fresh copy of the shipped admin.ini in a folder of its own, which is also the session
    ''' folder; the settings are loaded from it as the start loads them.
    ''' </summary>
    Public Function LoadSettings() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "vt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(Application.StartupPath, "admin.ini"), Path.Combine(folder, "admin.ini"))
        iniFilePath = folder
        ProjectFolder = folder
        ProjectName = "test"
        LoadIniParams()
        Return folder
    End Function

    ''' <summary>
    ''' Makes a main window behind the gate the program's default instance and shows it.
    ''' </summary>
    Public Function OpenMainWindow() As VoiceTalkMDI
        LoadSettings()
        CloseDefaultForms()
        Dim forms As VoiceTalk.My.MyProject.MyForms = VoiceTalk.My.MyProject.Forms
        Dim window As New MainWindowBehindGate()
        GetType(VoiceTalk.My.MyProject.MyForms).GetField("m_VoiceTalkMDI", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(forms, window)
        window.Show()
        Pump(50)
        Return window
    End Function

    ''' <summary>
    ''' Disposes the program's default form instances left by an earlier test, so that each test
    ''' starts with new windows.
    ''' </summary>
    Public Sub CloseDefaultForms()
        Dim forms As VoiceTalk.My.MyProject.MyForms = VoiceTalk.My.MyProject.Forms
        For Each child As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.MdiParent IsNot Nothing AndAlso VoiceTalk.My.MyProject.Forms.m_VoiceTalkMDI IsNot Nothing).ToList()
            StopTimers(child)
            Dim flagClose As FieldInfo = child.GetType().GetField("flagClose")
            If flagClose IsNot Nothing Then flagClose.SetValue(child, True)
            child.Dispose()
        Next
        ' The main window goes last: the other windows reach it while they close.
        For Each field As FieldInfo In GetType(VoiceTalk.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).OrderBy(Function(f) f.Name = "m_VoiceTalkMDI")
            Dim form As Form = TryCast(field.GetValue(forms), Form)
            If form Is Nothing OrElse form.IsDisposed OrElse TypeOf form Is MainForm Then Continue For
            StopTimers(form)
            Dim flagClose As FieldInfo = form.GetType().GetField("flagClose")
            If flagClose IsNot Nothing Then flagClose.SetValue(form, True)
            form.Dispose()
            field.SetValue(forms, Nothing)
        Next
        Pump(20)
    End Sub

    ''' <summary>
    ''' Stops a window's timers: some windows only hide when closed, and their timers would go on
    ''' reaching the main window after it is gone.
    ''' </summary>
    Private Sub StopTimers(ByVal form As Form)
        For Each field As FieldInfo In form.GetType().GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim timer As Timer = TryCast(field.GetValue(form), Timer)
            If timer IsNot Nothing Then timer.Stop()
        Next
    End Sub

    ''' <summary>Lets the message loop run for the given time.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>
    ''' Runs the action while answering each modal window that opens: answer gets the window and
    ''' its text (a message box's message) and acts on it; a window still open after it is closed.
    ''' Returns the texts of the windows seen.
    ''' </summary>
    Public Function AnswerDialogs(ByVal action As Action, Optional ByVal answer As Action(Of Form, String) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If dialog.Modal AndAlso Not handled.Contains(dialog) Then
                                           handled.Add(dialog)
                                           Dim text As String = DialogText(dialog)
                                           seen.Add(text)
                                           ' Answered after this tick, so that a dialog the answer opens is met by a later tick.
                                           dialog.BeginInvoke(New MethodInvoker(Sub()
                                                                                    Try
                                                                                        If answer IsNot Nothing Then answer(dialog, text)
                                                                                    Catch ex As Exception
                                                                                        failure = ex
                                                                                    End Try
                                                                                    If Not dialog.IsDisposed AndAlso dialog.Visible Then dialog.Close()
                                                                                End Sub))
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", failure)
        Return seen
    End Function

    ''' <summary>Presses the button with the given caption on a dialog or message box.</summary>
    Public Sub Press(ByVal dialog As Control, ByVal caption As String)
        For Each child As Control In dialog.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = caption Then
                CType(child, Button).PerformClick()
                Exit Sub
            End If
            Press(child, caption)
        Next
    End Sub

    Private Function DialogText(ByVal dialog As Form) As String
        Dim field As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(dialog))
        Return dialog.Text
    End Function

    ''' <summary>A 16-bit 8 kHz mono WAV of a tone, as a recording of spoken words would be stored.</summary>
    Public Function WriteToneWave(ByVal fileName As String, ByVal frequency As Double, ByVal seconds As Double) As Short()
        Dim samples(CInt(8000 * seconds) - 1) As Short
        For i As Integer = 0 To samples.Length - 1
            samples(i) = CShort(12000 * Math.Sin(2 * Math.PI * frequency * i / 8000))
        Next
        Using writer As New BinaryWriter(File.Create(fileName))
            writer.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            writer.Write(36 + samples.Length * 2)
            writer.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            writer.Write(16)
            writer.Write(CShort(1))
            writer.Write(CShort(1))
            writer.Write(8000)
            writer.Write(16000)
            writer.Write(CShort(2))
            writer.Write(CShort(16))
            writer.Write(Text.Encoding.ASCII.GetBytes("data"))
            writer.Write(samples.Length * 2)
            For Each sample As Short In samples
                writer.Write(sample)
            Next
        End Using
        Return samples
    End Function

    ''' <summary>The samples of a 16-bit mono WAV with the plain 44-byte header.</summary>
    Public Function ReadWaveSamples(ByVal fileName As String) As Short()
        Dim bytes() As Byte = File.ReadAllBytes(fileName)
        Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(bytes, 0, 4))
        Assert.Equal(8000, BitConverter.ToInt32(bytes, 24))
        Assert.Equal(16, BitConverter.ToInt16(bytes, 34))
        Dim samples((bytes.Length - 44) \ 2 - 1) As Short
        For i As Integer = 0 To samples.Length - 1
            samples(i) = BitConverter.ToInt16(bytes, 44 + i * 2)
        Next
        Return samples
    End Function

    ''' <summary>Where the tone starts inside a recording; -1 when it is not there.</summary>
    Public Function FindTone(ByVal recording() As Short, ByVal tone() As Short, ByVal length As Integer) As Integer
        For start As Integer = 0 To recording.Length - length
            Dim same As Boolean = True
            For i As Integer = 0 To length - 1
                If recording(start + i) <> tone(i) Then
                    same = False
                    Exit For
                End If
            Next
            If same Then Return start
        Next
        Return -1
    End Function

    ''' <summary>Signs MainForm's engine in and opens the licensed lines, as a session window does.</summary>
    Public Sub SignInEngine()
        Assert.True(Engine.InitVaxVoIPObject("127.0.0.1", "100 <sip:100@localhost>", "", "localhost", "100", SIPPW, True))
        Assert.True(Engine.OpenLines("127.0.0.1", CShort(TotalLines)))
        LoggedOnToSIP = True
    End Sub

    Public Sub SignOutEngine()
        Engine.VaxSIPUserAgentOCX.UnInitialize()
        LoggedOnToSIP = False
    End Sub

End Module
