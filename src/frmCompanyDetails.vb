''' <summary>
''' Shows the company details and saves them where Common.LoadIniParams reads them: the plain text
''' file wl1cck34.dll beside the program.
''' </summary>
Public Class frmCompanyDetails
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtCompanyDetails As New System.Windows.Forms.TextBox
    Friend WithEvents btnSave As New System.Windows.Forms.Button
    Friend WithEvents btnCancel As New System.Windows.Forms.Button

    ''' <summary>
    ''' The dialog is built in code. The text box fills the top area from 10 to 230 pixels, and the
    ''' two buttons share a row 12 pixels below it.
    ''' </summary>
    Public Sub New()
        Me.Text = "Company Details"
        Me.ClientSize = New System.Drawing.Size(400, 280)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        txtCompanyDetails.SetBounds(10, 10, 380, 220)
        txtCompanyDetails.Multiline = True
        txtCompanyDetails.ScrollBars = ScrollBars.Vertical
        btnSave.SetBounds(230, 242, 75, 26)
        btnSave.Text = "Save"
        btnCancel.SetBounds(315, 242, 75, 26)
        btnCancel.Text = "Cancel"
        Me.Controls.AddRange(New Control() {txtCompanyDetails, btnSave, btnCancel})
    End Sub

    Private Sub frmCompanyDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The box is filled from the companyDetails value held in memory; the file is not read
        ' here.
        txtCompanyDetails.Text = companyDetails
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The file is written first. Only after the write succeeds is the in-memory value
            ' updated and the dialog closed, so a failed save keeps the old value and the typed
            ' text.
            IO.File.WriteAllText(Application.StartupPath & "\wl1cck34.dll", txtCompanyDetails.Text)
            companyDetails = txtCompanyDetails.Text
            Me.Close()
        Catch ex As Exception
            ' The full exception goes to the technical log, while the user sees only a short
            ' message.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
            MsgBox("The company details could not be saved.", MsgBoxStyle.Critical, Common.productName)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes without writing, and the typed text is discarded.
        Me.Close()
    End Sub
End Class
