''' <summary>
''' Holds application-wide state in shared fields behind shared properties, so every form reads and
''' writes one copy of the settings, login flags, audio and codec choices, and roleplay window
''' position. LoadIniParams fills most settings from admin.ini in the folder held by iniFilePath, so
''' that path must be set before it runs. isNewInstall and CheckLicx compare salted hashes of the
''' PIK and the product key against stored or fixed values, then set TotalLines or open the Terms
''' form. The Launch methods show forms with a productName prefix in the title, and any exception
''' they catch is appended to a log file by LoggerTech under ProjectFolder. SetAndCheckLicxFile
''' writes today's date into a licence file on first use, and afterwards returns True only while
''' that date plus 30 days is later than today.
''' </summary>
Public Class Common
    ''' <summary>
    ''' These controls are created when the class is first used and are shared by every caller, so
    ''' all forms see the same instances; a WinForms control has only one parent at a time.
    ''' </summary>
    Public Shared ListStatusLog As New ListBox()
    Public Shared ListViewLineStatus As New ListView()
    Public Shared pbCalling As New PictureBox()
    Public Shared SliderSpkVol As New System.Windows.Forms.TrackBar()
    Public Shared SliderMicVol As New System.Windows.Forms.TrackBar()
    ''' <summary>
    ''' Public and also wrapped by SetTermsRead, so writes through either one change the same value.
    ''' </summary>
    Public Shared areTermsRead As Boolean
    ' Application Settings
    Private Shared isLoggedon As Boolean = False
    ''' <summary>
    ''' Used as the prefix of the log file names, so until it is changed the error log is named
    ''' "defaultErrorLog.vtelog".
    ''' </summary>
    Private Shared strProjectName As String = "default"
    Private Shared strProjectFileName As String = Application.StartupPath
    ''' <summary>
    ''' Starts as Nothing; concatenating Nothing with "\" gives "\", so logging before this is set
    ''' writes to a path that starts at the drive root.
    ''' </summary>
    Private Shared strProjectFolder As String
    Private Shared strHelpFilePath As String
    Private Shared isLoggedInToSIPServer As Boolean
    Private Shared isSessionOpen As Boolean
    Private Shared intAudioInDevice As Integer
    Private Shared intAudioOutDevice As Integer
    Private Shared isAudioDeviceSelected As Boolean
    Private Shared EchoNoiseCancellation As Boolean
    Private Shared AGC As Boolean
    Private Shared MicBoost As Boolean
    Private Shared DoNotDisturb As Boolean
    ''' <summary>
    ''' The four codec flags are plain storage; nothing in this class stops more than one of them
    ''' from being True.
    ''' </summary>
    Private Shared GSM610 As Boolean
    Private Shared iLBC As Boolean
    Private Shared G711ALaw As Boolean
    Private Shared G711ULaw As Boolean
    Private Shared boolIsHelpEditingEnabled As Boolean
    Private Shared boolIsAdminLoggedIn As Boolean
    Private Shared isRecordingInitiated As Boolean
    Private Shared isVoiceAnalyserInitialised As Boolean
    ''' <summary>
    ''' Path to the folder of the INI file for the product
    ''' </summary>
    Private Shared aPath As String
    ''' <summary>
    ''' username of the trainer/user 
    ''' </summary>
    Private Shared userName, userPassword As String
    ''' <summary>
    ''' the variable keeps track of the sip line numbers loaded onto the application
    ''' </summary>
    Private Shared intNoOfLines As Integer
    ''' <summary>
    ''' the password for the sip lines..
    ''' </summary>
    Private Shared strSIPPW As String
    ''' <summary>
    ''' This variable contains the maximum number of roleplays present in the INI file (including ones visible and not visible)
    ''' </summary>
    Private Shared intMaxRoleplays As Integer
    ''' <summary>
    ''' Product, key, admin and company settings - loaded from the INI file
    ''' </summary>
    Private Shared strProductkey, strSpeechKey, strLineSDKkey, strAdminUserName, strAdminPassword, strCompanyName, strCompanyDetails, strCompanyLogoPath, strProductName As String
    ''' <summary>
    ''' Left as Nothing until RecordingsListForPlayback is first read, which builds the table.
    ''' </summary>
    Private Shared recordingsList As DataTable
    Private Shared strPIK As String

    ''' <summary>
    ''' Reads and writes the public areTermsRead field directly.
    ''' </summary>
    Public Shared Property SetTermsRead() As Boolean
        Get
            Return areTermsRead
        End Get
        Set(ByVal Value As Boolean)
            areTermsRead = Value
        End Set
    End Property

    Public Shared Property SetEchoNoiseCancellation() As Boolean
        Get
            Return EchoNoiseCancellation
        End Get
        Set(ByVal Value As Boolean)
            EchoNoiseCancellation = Value
        End Set
    End Property

    Public Shared Property SetAGC() As Boolean
        Get
            Return AGC
        End Get
        Set(ByVal Value As Boolean)
            AGC = Value
        End Set
    End Property

    Public Shared Property SetMicBoost() As Boolean
        Get
            Return MicBoost
        End Get
        Set(ByVal Value As Boolean)
            MicBoost = Value
        End Set
    End Property

    Public Shared Property SetDoNotDisturb() As Boolean
        Get
            Return DoNotDisturb
        End Get
        Set(ByVal Value As Boolean)
            DoNotDisturb = Value
        End Set
    End Property

    Public Shared Property SetGSM610() As Boolean
        Get
            Return GSM610
        End Get
        Set(ByVal Value As Boolean)
            GSM610 = Value
        End Set
    End Property

    Public Shared Property SetiLBC() As Boolean
        Get
            Return iLBC
        End Get
        Set(ByVal Value As Boolean)
            iLBC = Value
        End Set
    End Property

    Public Shared Property SetG711ALaw() As Boolean
        Get
            Return G711ALaw
        End Get
        Set(ByVal Value As Boolean)
            G711ALaw = Value
        End Set
    End Property

    Public Shared Property SetG711ULaw() As Boolean
        Get
            Return G711ULaw
        End Get
        Set(ByVal Value As Boolean)
            G711ULaw = Value
        End Set
    End Property

    Public Shared Property AudioInDevice() As Integer
        Get
            Return intAudioInDevice
        End Get
        Set(ByVal Value As Integer)
            intAudioInDevice = Value
        End Set
    End Property

    Public Shared Property AudioOutDevice() As Integer
        Get
            Return intAudioOutDevice
        End Get
        Set(ByVal Value As Integer)
            intAudioOutDevice = Value
        End Set
    End Property

    Public Shared Property isRecording() As Boolean
        Get
            Return isRecordingInitiated
        End Get
        Set(ByVal Value As Boolean)
            isRecordingInitiated = Value
        End Set
    End Property

    Public Shared Property isVoiceAnalyserInit() As Boolean
        Get
            Return isVoiceAnalyserInitialised
        End Get
        Set(ByVal Value As Boolean)
            isVoiceAnalyserInitialised = Value
        End Set
    End Property

    ''' <summary>
    ''' Callers share one table, so rows added by one form are seen by every other reader.
    ''' </summary>
    Public Shared Property RecordingsListForPlayback() As DataTable
        Get
            ' Made once, on first use, with the columns the recorder fills and playback reads.
            If recordingsList Is Nothing Then
                recordingsList = New DataTable("Recordings")
                recordingsList.Columns.Add("RecordingIndex", GetType(System.Int32))
                recordingsList.Columns.Add("LineNo", GetType(System.Int32))
                recordingsList.Columns.Add("RecordingFileName", GetType(System.String))
            End If
            Return recordingsList
        End Get
        Set(ByVal Value As DataTable)
            ' Assigning Nothing makes the next Get build a fresh, empty table with the same three
            ' columns.
            recordingsList = Value
        End Set
    End Property

    Public Shared Property productName() As String
        Get
            Return strProductName
        End Get
        Set(ByVal Value As String)
            strProductName = Value
        End Set
    End Property
    Public Shared Property productKey() As String
        Get
            Return strProductkey
        End Get
        Set(ByVal Value As String)
            strProductkey = Value
        End Set
    End Property
    Public Shared Property speechKey() As String
        Get
            Return strSpeechKey
        End Get
        Set(ByVal Value As String)
            strSpeechKey = Value
        End Set
    End Property
    Public Shared Property lineSDKKey() As String
        Get
            Return strLineSDKkey
        End Get
        Set(ByVal Value As String)
            strLineSDKkey = Value
        End Set
    End Property

    Public Shared Property PIK() As String
        Get
            Return strPIK
        End Get
        Set(ByVal Value As String)
            strPIK = Value
        End Set
    End Property
    Public Shared Property adminUserName() As String
        Get
            Return strAdminUserName
        End Get
        Set(ByVal Value As String)
            strAdminUserName = Value
        End Set
    End Property
    Public Shared Property adminPassword() As String
        Get
            Return strAdminPassword
        End Get
        Set(ByVal Value As String)
            strAdminPassword = Value
        End Set
    End Property
    Public Shared Property companyName() As String
        Get
            Return strCompanyName
        End Get
        Set(ByVal Value As String)
            strCompanyName = Value
        End Set
    End Property
    Public Shared Property companyDetails() As String
        Get
            Return strCompanyDetails
        End Get
        Set(ByVal Value As String)
            strCompanyDetails = Value
        End Set
    End Property
    Public Shared Property companyLogo() As String
        Get
            Return strCompanyLogoPath
        End Get
        Set(ByVal Value As String)
            strCompanyLogoPath = Value
        End Set
    End Property

    ''' <summary>
    ''' LoadIniParams sets this from the INI file, and CheckLicx overwrites it when the product key
    ''' hash matches, so the value in use depends on which of the two ran last.
    ''' </summary>
    Public Shared Property TotalLines() As Integer
        Get
            Return intNoOfLines
        End Get
        Set(ByVal Value As Integer)
            intNoOfLines = Value
        End Set
    End Property

    Public Shared Property SIPPW() As String
        Get
            Return strSIPPW
        End Get
        Set(ByVal Value As String)
            strSIPPW = Value
        End Set
    End Property

    ''' <summary>
    ''' Set only by LoadIniParams from the INI value; CInt there throws if the entry is not numeric.
    ''' </summary>
    Public Shared Property MaxRoleplays() As Integer
        Get
            Return intMaxRoleplays
        End Get
        Set(ByVal Value As Integer)
            intMaxRoleplays = Value
        End Set
    End Property

    ''' <summary>
    ''' Flags like this one are only stored here; no method in this class sets or checks them.
    ''' </summary>
    Public Shared Property LoggedOn() As Boolean
        Get
            Return isLoggedon
        End Get

        Set(ByVal Value As Boolean)
            isLoggedon = Value
        End Set
    End Property

    Public Shared Property AudioDeviceSelected() As Boolean
        Get
            Return isAudioDeviceSelected
        End Get

        Set(ByVal Value As Boolean)
            isAudioDeviceSelected = Value
        End Set
    End Property

    Public Shared Property LoggedOnToSIP() As Boolean
        Get
            Return isLoggedInToSIPServer
        End Get

        Set(ByVal Value As Boolean)
            isLoggedInToSIPServer = Value
        End Set
    End Property

    Public Shared Property User() As String
        Get

            Return userName
        End Get
        Set(ByVal Value As String)
            userName = Value
        End Set
    End Property

    Public Shared Property Password() As String
        Get

            Return userPassword
        End Get
        Set(ByVal Value As String)
            userPassword = Value
        End Set
    End Property

    Public Shared Property ProjectName() As String
        Get
            Return strProjectName
        End Get
        Set(ByVal Value As String)
            strProjectName = Value
        End Set
    End Property

    Public Shared Property ProjectFolder() As String
        Get
            Return strProjectFolder
        End Get
        Set(ByVal Value As String)
            strProjectFolder = Value
        End Set
    End Property

    Public Shared Property ProjectFileName() As String
        Get
            Return strProjectFileName
        End Get
        Set(ByVal Value As String)
            strProjectFileName = Value
        End Set
    End Property

    Public Shared Property SessionOpenState() As Boolean
        Get
            Return isSessionOpen
        End Get
        Set(ByVal Value As Boolean)
            isSessionOpen = Value
        End Set
    End Property

    Public Shared Property HelpFilePath() As String
        Get
            Return strHelpFilePath
        End Get
        Set(ByVal Value As String)
            strHelpFilePath = Value
        End Set
    End Property

    Public Shared Property isHelpEditingEnabled() As Boolean
        Get
            Return boolIsHelpEditingEnabled
        End Get
        Set(ByVal Value As Boolean)
            boolIsHelpEditingEnabled = Value
        End Set
    End Property

    Public Shared Property isAdminLoggedIn() As Boolean
        Get
            Return boolIsAdminLoggedIn
        End Get
        Set(ByVal Value As Boolean)
            boolIsAdminLoggedIn = Value
        End Set
    End Property

    ''' <summary>
    ''' LoadIniParams and WriteINIFile both build the admin.ini path from this value, so it must be
    ''' set before either one is called.
    ''' </summary>
    Public Shared Property iniFilePath() As String
        Get
            Return aPath
        End Get
        Set(ByVal Value As String)
            aPath = Value
        End Set
    End Property

    Private Shared isRoleplayActive As Boolean
    Public Shared Property isRoleplay() As Boolean
        Get
            Return isRoleplayActive
        End Get
        Set(ByVal Value As Boolean)
            isRoleplayActive = Value
        End Set
    End Property

    ''' <summary>
    ''' rolePlayNo backs NoRoleplay and rolePlaySIPNo backs SIPNo.
    ''' </summary>
    Private Shared rolePlayNo, rolePlaySIPNo As Integer
    Public Shared Property NoRoleplay() As Integer
        Get
            Return rolePlayNo
        End Get
        Set(ByVal Value As Integer)
            rolePlayNo = Value
        End Set
    End Property

    Public Shared Property SIPNo() As Integer
        Get
            Return rolePlaySIPNo
        End Get
        Set(ByVal Value As Integer)
            rolePlaySIPNo = Value
        End Set
    End Property

    Private Shared rolePlayCount As Integer
    Public Shared Property getRoleplayCount() As Integer
        Get
            Return rolePlayCount
        End Get
        Set(ByVal Value As Integer)
            rolePlayCount = Value
        End Set
    End Property

    Private Shared rolePlayWindowPositionX As Integer
    ''' <summary>
    ''' LaunchRoleplay reads the backing field directly when it places a non-dialog child window.
    ''' </summary>
    Public Shared Property setRoleplayWindowX() As Integer
        Get
            Return rolePlayWindowPositionX
        End Get
        Set(ByVal Value As Integer)
            rolePlayWindowPositionX = Value
        End Set
    End Property

    Private Shared rolePlayWindowPositionY As Integer
    Public Shared Property setRoleplayWindowY() As Integer
        Get
            Return rolePlayWindowPositionY
        End Get
        Set(ByVal Value As Integer)
            rolePlayWindowPositionY = Value
        End Set
    End Property

    ''' <summary>
    ''' method to launch the roleplay MDI Child forms
    ''' </summary>
    ''' <param name="Childform">form object of the MDI child that is to be launched</param>
    ''' <param name="ParentMDI">the MDI parent form object from which the MDI children will be launched</param>
    ''' <param name="AsDialog">True to open the form as its own Dialog window, False to open it as a MDI Child</param>
    Public Shared Function LaunchRoleplay(ByRef Childform As Form, ByRef ParentMDI As Form, ByVal AsDialog As Boolean)
        ' Declared without a return type, so it returns Object, and because nothing is assigned
        ' the caller always gets Nothing.
        Try

            ' The prefix is added on every call, with no check for one already there.
            Childform.Text = productName & " - " & Childform.Text

            If AsDialog = True Then
                ' ShowDialog blocks until the form closes, and the stored window position is not
                ' applied on this path.
                Childform.ShowDialog()
            Else
                ' MdiParent is set before SetBounds, so the stored X and Y are taken relative to
                ' the parent's MDI client area.
                Childform.MdiParent = ParentMDI
                ' Only the location comes from the stored values; width and height stay the form's
                ' own.
                Childform.SetBounds(rolePlayWindowPositionX, rolePlayWindowPositionY, _
                                    Childform.Width, Childform.Height)

                Childform.Show()
                ' The new child is placed behind the MDI children already open.
                Childform.SendToBack()

            End If
        Catch objError As Exception
            ' All three Launch methods log the same text; if LoggerTech itself throws here, that
            ' exception reaches the caller.
            LoggerTech("Internal Error" _
                        & vbNewLine _
                        & vbNewLine & "Error Message : " & objError.ToString _
                        & vbNewLine _
                        & vbNewLine & "Base Exception: " & objError.GetBaseException.ToString _
                        & vbNewLine _
                        & vbNewLine & "Description   : " & objError.Message _
                        & vbNewLine _
                        & vbNewLine & "Target Method : " & objError.TargetSite.Name _
                        & vbNewLine _
                        & vbNewLine & "Source Project: " & objError.Source _
                        & vbNewLine)
        End Try
    End Function


    ''' <summary>
    ''' method to launch the Tabbed MDI Child forms
    ''' </summary>
    ''' <param name="Childform">form object of the MDI child that is to be launched</param>
    ''' <param name="ParentMDI">the MDI parent form object from which the MDI children will be launched</param>
    ''' <param name="AsDialog">True to open the form as its own Dialog window, False to open it as a MDI Child</param>
    Public Shared Function LaunchMDIChild(ByRef Childform As Form, ByRef ParentMDI As Form, ByVal AsDialog As Boolean)
        Try

            ' For example, with productName "App" a form titled "Setup" becomes "App - Setup", and
            ' a later launch of the same form leaves that title as it is.
            If Not Childform.Text.StartsWith(productName & " - ") Then Childform.Text = productName & " - " & Childform.Text
            ' CenterParent positions a modal form over its owner when shown with ShowDialog.
            Childform.StartPosition = FormStartPosition.CenterParent
            If AsDialog = True Then
                Childform.ShowDialog()
            Else
                ' Setting MdiParent makes the form a child inside ParentMDI's client area; it then
                ' opens at its default MDI position.
                Childform.MdiParent = ParentMDI
                Childform.Show()
            End If
        Catch objError As Exception
            LoggerTech("Internal Error" _
                        & vbNewLine _
                        & vbNewLine & "Error Message : " & objError.ToString _
                        & vbNewLine _
                        & vbNewLine & "Base Exception: " & objError.GetBaseException.ToString _
                        & vbNewLine _
                        & vbNewLine & "Description   : " & objError.Message _
                        & vbNewLine _
                        & vbNewLine & "Target Method : " & objError.TargetSite.Name _
                        & vbNewLine _
                        & vbNewLine & "Source Project: " & objError.Source _
                        & vbNewLine)
        End Try
    End Function

    ''' <summary>
    ''' method to launch the Help Window
    ''' </summary>
    ''' <param name="Childform">form object of the help window that is to be launched</param>
    ''' <param name="ParentMDI">the MDI parent form object</param>
    ''' <param name="AsDialog">True to open the form as its own Dialog window, False to show it as a normal window</param>
    Public Shared Function LaunchHelp(ByRef Childform As Form, ByRef ParentMDI As Form, ByVal AsDialog As Boolean)
        Try

            ' As in LaunchRoleplay, the prefix is added on every call without checking for one.
            Childform.Text = productName & " - " & Childform.Text
            Childform.StartPosition = FormStartPosition.CenterParent
            If AsDialog = True Then
                Childform.ShowDialog()
            Else
                ' ParentMDI is not assigned on this path, so the help window opens as a separate
                ' top-level form, not as an MDI child.
                Childform.Show()
            End If
        Catch objError As Exception
            LoggerTech("Internal Error" _
                        & vbNewLine _
                        & vbNewLine & "Error Message : " & objError.ToString _
                        & vbNewLine _
                        & vbNewLine & "Base Exception: " & objError.GetBaseException.ToString _
                        & vbNewLine _
                        & vbNewLine & "Description   : " & objError.Message _
                        & vbNewLine _
                        & vbNewLine & "Target Method : " & objError.TargetSite.Name _
                        & vbNewLine _
                        & vbNewLine & "Source Project: " & objError.Source _
                        & vbNewLine)
        End Try
    End Function


    ''' <summary>
    ''' Method to log application exceptions in a text file
    ''' </summary>
    ''' <param name="strError">The exception error message</param>
    Public Shared Sub LoggerTech(ByVal strError As String)
        ' FileMode.Append creates the file if it is missing and writes at its end. For example,
        ' with ProjectFolder "C:\P" and the default name the path is
        ' "C:\P\defaultErrorLog.vtelog".
        Dim objStream As New IO.FileStream(ProjectFolder & "\" & ProjectName & "ErrorLog.vtelog", IO.FileMode.Append, IO.FileAccess.Write)
        Dim objStreamWriter As New IO.StreamWriter(objStream)
        ' Nothing assigns a level, so every entry's "Error Level" line has no value after the
        ' label.
        Dim strErrorLevel As String = String.Empty
        Dim strErrorDetails As String = strError
        ' In a custom format "/" becomes the current culture's date separator, so the stamp can
        ' show "-" or "." instead of "/" on some systems.
        Dim strTimeStamp As String = DateTime.Now.ToString("dd/MM/yy HH:mm:ss")
        objStreamWriter.WriteLine("Error Level   : " & strErrorLevel)
        objStreamWriter.WriteLine("Error         : " & strErrorDetails)
        objStreamWriter.WriteLine("Time Stamp    : " & strTimeStamp)
        objStreamWriter.WriteLine("_____________________________________________________________________")
        ' Closing the writer flushes the four lines and also closes the FileStream beneath it.
        objStreamWriter.Close()
    End Sub

    ''' <summary>
    ''' Method to log Voice Samples
    ''' </summary>
    ''' <param name="strError">The Sample Value</param>
    Public Shared Sub LogSample(ByVal strError As String)
        ' Appends one line per call with no timestamp or separator, to a file named after the
        ' project in ProjectFolder.
        Dim objStream As New IO.FileStream(ProjectFolder & "\" & ProjectName & "VoiceSample.txt", IO.FileMode.Append, IO.FileAccess.Write)
        Dim objStreamWriter As New IO.StreamWriter(objStream)
        objStreamWriter.WriteLine(strError)
        objStreamWriter.Close()
    End Sub

    ''' <summary>
    ''' This function will be responsible for loading the applications ini settings
    ''' </summary>
    ''' <remarks>
    ''' the calling functions of this function will be the main entry form and the login page - which would refresh the available params to ensure
    ''' a parameter change is effected       
    ''' </remarks>
    Public Shared Sub LoadIniParams()
        ' The check uses the aPath field and the reader uses the iniFilePath property; both hold
        ' the same value.
        If IO.File.Exists(aPath & "\admin.ini") Then
            Dim objIniFile As New VoiceTalk.Org.Mentalis.Files.IniReader(iniFilePath & "\admin.ini")
            Dim objLicxFileStream As IO.FileStream
            ' Every value is read from the same INI section, the one WriteINIFile writes to.
            productName = objIniFile.ReadString("VoiceTalk", "ProductName")

            companyName = objIniFile.ReadString("VoiceTalk", "CompanyName")
            ' companyDetails is the whole text of a file in the startup folder, not an INI value;
            ' if that file is missing, FileStream throws and nothing in this method catches it.
            objLicxFileStream = New IO.FileStream(Application.StartupPath & "\wl1cck34.dll", IO.FileMode.Open, IO.FileAccess.Read)
            Dim objStreamReader As New IO.StreamReader(objLicxFileStream)
            companyDetails = objStreamReader.ReadToEnd
            objStreamReader.Close()
            companyLogo = objIniFile.ReadString("VoiceTalk", "CompanyLogo")
            User = objIniFile.ReadString("VoiceTalk", "LoginUserName")
            Password = objIniFile.ReadString("VoiceTalk", "LoginPassword")
            SIPPW = objIniFile.ReadString("VoiceTalk", "SIPLineRegistrationPassword")
            ' CInt throws InvalidCastException on empty or non-numeric text, which stops the load
            ' before the remaining keys are read.
            TotalLines = CInt(objIniFile.ReadString("VoiceTalk", "NoLines"))
            MaxRoleplays = CInt(objIniFile.ReadString("VoiceTalk", "NoMaxRolePlays"))
            productKey = objIniFile.ReadString("VoiceTalk", "ProductKey")
            speechKey = objIniFile.ReadString("VoiceTalk", "SpeechKey")
            lineSDKKey = objIniFile.ReadString("VoiceTalk", "LineKey")
            adminUserName = objIniFile.ReadString("VoiceTalk", "AdminPanelUserName")
            adminPassword = objIniFile.ReadString("VoiceTalk", "AdminPanelPassword")
            PIK = objIniFile.ReadString("VoiceTalk", "PIK")
        Else
            ' Application.Exit only asks the message loops to close; this method still returns
            ' normally to its caller afterwards.
            MsgBox("Application Load Error. Initialisation File Changed Or Not Found. Please Re-install Application", MsgBoxStyle.Critical, "Application Load Error")
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Function takes a string and returns a hash of it
    ''' </summary>
    ''' <param name="str">The string to be hashed</param>
    ''' <returns>the hash of the string</returns>
    Public Shared Function GetHash(ByVal str As String)
        ' Appends a fixed salt, then takes String.GetHashCode, an Integer that the implicit
        ' conversion turns into its decimal text. Because the return type is Object, callers get
        ' that text as a String.
        Dim strHash As String
        str = str + "ExampleDeveloperSalt"
        ' CheckLicx and isNewInstall compare against this decimal text, so any change to the salt
        ' or to this step changes every value they match against.
        strHash = str.GetHashCode()
        GetHash = strHash
    End Function

    ''' <summary>
    ''' Function takes a string and returns a hash of it
    ''' </summary>
    ''' <param name="str">The string to be hashed</param>
    ''' <returns>the hash of the string</returns>
    Public Shared Function GetHashLicx(ByVal str As String)
        ' Gives exactly the same result as GetHash for the same input.
        Dim strHash As String
        str = str + "ExampleDeveloperSalt"
        strHash = str.GetHashCode()
        GetHashLicx = strHash
    End Function

    ''' <summary>
    ''' Function will check the installation licence file against the configured PIK
    ''' </summary>
    Public Shared Function isNewInstall()
        ' The licence file path is fixed, and its first line is expected to hold GetHash of the
        ' configured PIK.
        Dim strPath As String = "C:\WINDOWS\system32\sys32vt.dll"
        Dim objFileStreamLicence As IO.FileStream
        Dim objLicenceReader As IO.StreamReader
        Dim strPIKLine As String

        ' After this call the next If still finds no file, so the read below is skipped and the
        ' method ends.
        If IO.File.Exists(strPath) = False Then
            'Throw Events last chance - Breach of contract
            ThrowBreachofContract()
        End If

        If IO.File.Exists(strPath) = True Then
            objFileStreamLicence = New IO.FileStream(strPath, IO.FileMode.Open, IO.FileAccess.Read)
            objLicenceReader = New IO.StreamReader(objFileStreamLicence)
            ' ReadLine returns Nothing for an empty file, and the Trim below then throws a
            ' NullReferenceException that is not caught here.
            strPIKLine = objLicenceReader.ReadLine()
            objLicenceReader.Close()
            objFileStreamLicence.Close()

            ' Only this comparison trims the stored line; the two checks against
            ' GetHash("NOTCONFIGURED") below compare it untrimmed.
            If strPIKLine.Trim <> GetHash(PIK.Trim()) Then

                ' And evaluates both sides. The PIK entry form opens only when the PIK is still
                ' "NOTCONFIGURED" but the file holds some other hash; any other mismatch leads to
                ' the breach form.
                If strPIKLine <> GetHash("NOTCONFIGURED") And PIK = "NOTCONFIGURED" Then
                    loadPIKEntry()
                Else
                    'Throw Events last chance - Breach of contract
                    ThrowBreachofContract()
                End If
            ElseIf strPIKLine = GetHash("NOTCONFIGURED") Then
                genPIK()
            End If

        End If
    End Function

 
    ''' <summary>
    ''' Function will display the PIK entry form
    ''' </summary>
    Public Shared Function loadPIKEntry()

        ' enterPIK and VoiceTalkMDI are used as default form instances; True makes the form modal,
        ' so this call returns only after it closes.
        LaunchMDIChild(enterPIK, VoiceTalkMDI, True)

    End Function

    ''' <summary>
    ''' Function will display the generated PIK form
    ''' </summary>
    Public Shared Function genPIK()

        ' Opens dipPIK modally through LaunchMDIChild, so the caller waits until it closes.
        LaunchMDIChild(dipPIK, VoiceTalkMDI, True)

    End Function

    Public Function addRegOCX()

    End Function

    ''' <summary>
    ''' Function will throw the last possible action in Application.. Breach of Contract..
    ''' </summary>
    ''' <remarks>
    ''' The last step to take in case the User tampers with the system in several unsuccessful attempts.. 
    ''' The function thows up a Form in a specific manner which makes sure that the Form is not Acessible to the System
    ''' Effectively making the system unusable
    ''' </remarks>
    Public Shared Function ThrowBreachofContract()
        ' The Terms form's controls are set before it is shown, so the dialog opens with only a
        ' Close button and with the agreement checkbox and Exit button hidden.
        Terms.lblTrialDisplay.Text = "WARNING: VIOLATION OF CONTRACT"
        Terms.chkAgreed.Visible = False
        Terms.btnEnter.Visible = True
        Terms.btnEnter.Enabled = True
        Terms.btnEnter.Text = "Close"
        Terms.btnExit.Visible = False
        ' LaunchMDIChild shows Terms modally, so freezeMDI on the next line is set only after the
        ' user closes this dialog.
        LaunchMDIChild(Terms, VoiceTalkMDI, True)
        VoiceTalkMDI.freezeMDI = True
    End Function

    ''' <summary>
    ''' Function will check the product key and set the number of lines it allows
    ''' </summary>
    ''' <returns>Boolean value indicating whether the product key is valid</returns>
    Public Shared Function CheckLicx()
        ' The trimmed product key is hashed with GetHash and compared as text against six fixed
        ' values; a key that matches none of them returns False and leaves TotalLines as loaded
        ' from the INI file.
        Dim strHash As String
        strHash = GetHash(productKey.Trim())
        If strHash = "1926806327" Then
            ' False selects the first licence file in SetAndCheckLicxFile, and True the second, so
            ' each trial kind keeps its own start date.
            If SetAndCheckLicxFile(False) = True Then
                Terms.lblTrialDisplay.Text = "THIS IS A 30 DAY TRIAL VERSION."
                ' Terms is shown modally before TotalLines is set, so the line count changes only
                ' after the dialog closes.
                LaunchMDIChild(Terms, VoiceTalkMDI, True)
                TotalLines = 9
                Return True
            End If
            ' A trial whose 30 days have passed, or whose licence file cannot be read or written,
            ' ends here with False.
            Return False
        ElseIf strHash = "-411841011" Then
            If SetAndCheckLicxFile(True) = True Then
                Terms.lblTrialDisplay.Text = "THIS IS AN EXTENDED 30 DAY TRIAL VERSION."
                LaunchMDIChild(Terms, VoiceTalkMDI, True)
                TotalLines = 9
                Return True
            End If
            Return False
        ElseIf strHash = "-708523677" Then
            ' The four keys with no date check set 5, 9, 13 or 17 lines and always return True.
            TotalLines = 5
            Return True
        ElseIf strHash = "1298958336" Then
            TotalLines = 9
            Return True
        ElseIf strHash = "284172431" Then
            TotalLines = 13
            Return True
        ElseIf strHash = "1857684939" Then
            TotalLines = 17
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The two branches match except for the licence file path, and both return True on first
    ''' registration or while the stored date is less than 30 days old.
    ''' </summary>
    Private Shared Function SetAndCheckLicxFile(ByVal Extention As Boolean)
        Try
            If Extention = False Then
                Dim strPath As String = "C:\WINDOWS\system32\sysvt090583.dll"
                Dim objFileStreamLicence As IO.FileStream

                Dim strDate As String
                Dim strDD As String
                Dim strMM As String
                Dim strYYYY As String

                ' A missing file is treated as the first run: today's date is written and the
                ' trial is accepted at once.
                If IO.File.Exists(strPath) = False Then
                    'Register the Licence
                    objFileStreamLicence = New IO.FileStream(strPath, IO.FileMode.Create, IO.FileAccess.Write)
                    Dim objLicenceWriter As New IO.StreamWriter(objFileStreamLicence)

                    ' The month and day are padded to two digits, so the fields below always land
                    ' at fixed offsets; for example, month 3 and day 5 become "03" and "05".
                    If Now.Month < 10 Then
                        strMM = "0" + Now.Month.ToString
                    Else
                        strMM = Now.Month.ToString
                    End If
                    If Now.Day < 10 Then
                        strDD = "0" + Now.Day.ToString
                    Else
                        strDD = Now.Day.ToString
                    End If
                    strYYYY = Now.Year.ToString
                    ' The layout is eight fixed digits, DD at index 8, eight digits, MM at index
                    ' 18, eight digits, the four-digit year at index 28, then five digits, for 37
                    ' characters in all.
                    strDate = "47362947" + strDD + "26509614" + strMM + "73542976" + strYYYY + "85192"
                    objLicenceWriter.WriteLine(strDate)
                    objLicenceWriter.Close()
                    objFileStreamLicence.Close()
                    Return True
                Else
                    ' An existing file is only read, so the trial start stays at the first date
                    ' written.
                    Dim objFileStreamLicenceRead As New IO.FileStream(strPath, IO.FileMode.Open, IO.FileAccess.Read)
                    Dim objLicenceReader As New IO.StreamReader(objFileStreamLicenceRead)
                    Dim strLicenceLine As String = objLicenceReader.ReadLine()
                    objLicenceReader.Close()
                    objFileStreamLicenceRead.Close()

                    ' These offsets match the layout written above; a line that is shorter or
                    ' missing throws, and the Catch turns that into False.
                    Dim strDateReg As String = strLicenceLine.Substring(8, 2)
                    Dim strMonthReg As String = strLicenceLine.Substring(18, 2)
                    Dim strYearReg As String = strLicenceLine.Substring(28, 4)
                    Dim strCheckDateString As String = strDateReg + "/" + strMonthReg + "/" + strYearReg
                    ' With InvariantCulture the "/" in the pattern is a literal slash, so this
                    ' parse does not depend on the machine's date separator.
                    Dim strCheckDate As Date = Date.ParseExact(strCheckDateString, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    Dim strCheckDate30 As Date = strCheckDate.AddDays(30)
                    ' The parsed date has no time part, so when today is the start date plus 29
                    ' days this returns True, and from plus 30 days Compare gives 0 or less and it
                    ' returns False.
                    If Date.Compare(strCheckDate30, Now.Date) > 0 Then
                        Return True
                    Else
                        Return False
                    End If
                End If
            Else
                ' The extended trial uses its own file, so its 30 days start from the first time
                ' this branch runs, not from the first trial.
                Dim strPath As String = "C:\WINDOWS\system32\sysvt050983.dll"
                Dim objFileStreamLicence As IO.FileStream

                Dim strDate As String
                Dim strDD As String
                Dim strMM As String
                Dim strYYYY As String

                If IO.File.Exists(strPath) = False Then
                    'Register the Licence
                    objFileStreamLicence = New IO.FileStream(strPath, IO.FileMode.Create, IO.FileAccess.Write)
                    Dim objLicenceWriter As New IO.StreamWriter(objFileStreamLicence)

                    If Now.Month < 10 Then
                        strMM = "0" + Now.Month.ToString
                    Else
                        strMM = Now.Month.ToString
                    End If
                    If Now.Day < 10 Then
                        strDD = "0" + Now.Day.ToString
                    Else
                        strDD = Now.Day.ToString
                    End If
                    strYYYY = Now.Year.ToString
                    strDate = "47362947" + strDD + "26509614" + strMM + "73542976" + strYYYY + "85192"
                    objLicenceWriter.WriteLine(strDate)
                    objLicenceWriter.Close()
                    objFileStreamLicence.Close()
                    Return True
                Else
                    Dim objFileStreamLicenceRead As New IO.FileStream(strPath, IO.FileMode.Open, IO.FileAccess.Read)
                    Dim objLicenceReader As New IO.StreamReader(objFileStreamLicenceRead)
                    Dim strLicenceLine As String = objLicenceReader.ReadLine()
                    objLicenceReader.Close()
                    objFileStreamLicenceRead.Close()

                    Dim strDateReg As String = strLicenceLine.Substring(8, 2)
                    Dim strMonthReg As String = strLicenceLine.Substring(18, 2)
                    Dim strYearReg As String = strLicenceLine.Substring(28, 4)
                    Dim strCheckDateString As String = strDateReg + "/" + strMonthReg + "/" + strYearReg
                    Dim strCheckDate As Date = Date.ParseExact(strCheckDateString, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                    Dim strCheckDate30 As Date = strCheckDate.AddDays(30)
                    If Date.Compare(strCheckDate30, Now.Date) > 0 Then
                        Return True
                    Else
                        Return False
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure, including being unable to create the licence file, becomes False, which
            ' makes CheckLicx return False.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Function writes a particular entry in the application INI file
    ''' </summary>
    ''' <param name="ID">the "keys part of the Key-Value pair in the INI file</param>
    ''' <param name="Value">the "Values part of the Key-Value pair in the INI file</param>
    Public Shared Function WriteINIFile(ByVal ID As String, ByVal Value As String)
        Try
            ' The section name is the same one LoadIniParams reads, so a value written here is
            ' picked up by the next LoadIniParams call.
            Dim objIniFile As New Org.Mentalis.Files.IniReader(Common.iniFilePath & "\admin.ini")
            ' ID and Value are trimmed before writing; a Nothing argument throws, and every
            ' exception is passed on to the caller.
            objIniFile.Write("VoiceTalk", ID.Trim, Value.Trim)
        Catch objError As Exception
            Throw objError
        End Try
    End Function

End Class
