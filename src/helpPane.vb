''' <summary>
''' Shows the help text of one form, read from Help\&lt;form name&gt;.txt beside the program.
''' </summary>
Public Class helpPane
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtHelp As New System.Windows.Forms.TextBox
    Friend WithEvents btnClose As New System.Windows.Forms.Button

    Public Sub New(ByVal formName As String, ByVal formText As String)
        Me.Name = "helpPane"
        Me.Text = "Help - " & formText
        Me.Size = New System.Drawing.Size(420, 360)
        txtHelp.Multiline = True
        txtHelp.ReadOnly = True
        txtHelp.ScrollBars = ScrollBars.Vertical
        txtHelp.Dock = DockStyle.Fill
        btnClose.Text = "Close"
        btnClose.Dock = DockStyle.Bottom
        ' txtHelp is added before btnClose, so the button is docked first and takes the bottom
        ' edge, and the text box fills the space that is left.
        Me.Controls.Add(txtHelp)
        Me.Controls.Add(btnClose)
        ' formName is joined unchanged, so for a form named frmVolume the text is read from
        ' Help\frmVolume.txt under Application.StartupPath, and any other form name gives a
        ' different file.
        Dim helpFile As String = Application.StartupPath & "\Help\" & formName & ".txt"
        If IO.File.Exists(helpFile) Then
            txtHelp.Text = IO.File.ReadAllText(helpFile)
        Else
            txtHelp.Text = "No help is available for " & formText & "."
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
