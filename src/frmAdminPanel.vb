' Lets an administrator view and change the application's stored settings. On load the form fills
' its fields from shared values. Saving asks for confirmation, runs the field checks, and only
' then writes the values to admin.ini under the VoiceTalk section. The logo is tracked by two
' fields, a full source path and a bare file name; Browse and the load step set them, and the save
' step uses them to copy the image beside the program. Login and admin passwords are stored as
' hashes and only replaced when a new one is typed, since the load step leaves those boxes empty.
Imports System.IO
Imports VoiceTalk.Org.Mentalis.Files

Public Class frmAdminPanel
#Region "###Variables###"
    ''' <summary>
    ''' Full path of the logo image currently shown, either the startup-folder copy or a file picked
    ''' with Browse.
    ''' </summary>
    Dim imgPath As String
    ''' <summary>
    ''' File name part of the logo only; it is written to the CompanyLogo key and names the copy in
    ''' the startup folder.
    ''' </summary>
    Dim imgName As String
#End Region

#Region "###Methods###"
    Private Sub btnAdminCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdminCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written if the user answers No or any check fails; Validates shows its own
    ''' message and moves focus to the bad field.
    ''' </summary>
    Private Sub btnAdminSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdminSave.Click
        If MsgBox("Do You Wish To Save New Settings?", MsgBoxStyle.YesNo, "Save Settings") = MsgBoxResult.Yes Then
            If Validates() Then
                WriteINIFile()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, so one message is shown at a
    ''' time; True is returned only when every check passes. Blank password pairs pass because two
    ''' empty strings match.
    ''' </summary>
    Private Function Validates()
        If txtProductName.Text.Trim() = "" Then
            MsgBox("Product Name Cannot Be Empty", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtProductName.Focus()
            Return False
        End If
        If txtCompanyName.Text.Trim() = "" Then
            MsgBox("Company Name Cannot Be Empty", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtCompanyName.Focus()
            Return False
        End If
        If txtLoginUN.Text.Trim() = "" Then
            MsgBox("Login User Name Cannot Be Empty", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtLoginUN.Focus()
            Return False
        End If
        If txtAdminUN.Text.Trim() = "" Then
            MsgBox("Admin User Name Cannot Be Empty", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtAdminUN.Focus()
            Return False
        End If
        If txtProductKey.Text.Trim() = "" Then
            MsgBox("Invalid Product Key", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtProductKey.Focus()
            Return False
        End If
        If txtLineKey.Text.Trim() = "" Then
            MsgBox("Invalid Line Key", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtLineKey.Focus()
            Return False
        End If
        If cmbLines.Text.Trim() = "" Then
            MsgBox("Please Select No. Lines", MsgBoxStyle.Exclamation, "Incorrect Information")
            cmbLines.Focus()
            Return False
        End If
        If cmbRP.Text.Trim() = "" Then
            MsgBox("Please Select No. Max Roleplays", MsgBoxStyle.Exclamation, "Incorrect Information")
            cmbRP.Focus()
            Return False
        End If
        ' On a mismatch both boxes are cleared so the user types the pair again from scratch.
        If txtLoginPW.Text.Trim <> txtLoginPW2.Text.Trim Then
            MsgBox("Login Passwords Don't Match. Please Re-enter Password. Pay Attention To CapsLock", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtLoginPW.Text = String.Empty
            txtLoginPW2.Text = String.Empty
            txtLoginPW.Focus()
            Return False
        End If
        ' Only the confirmation box is cleared here, so the first entry stays and just the second
        ' needs retyping.
        If txtSipPW.Text.Trim <> txtSipPW2.Text.Trim Then
            MsgBox("SIP Server Line Registration Passwords Don't Match. Please Re-enter Password. Pay Attention To CapsLock", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtSipPW2.Text = String.Empty
            txtSipPW.Focus()
            Return False
        End If
        If txtAdminPW.Text.Trim <> txtAdminPW2.Text.Trim Then
            MsgBox("Admin Passwords Don't Match. Please Re-enter Password. Pay Attention To CapsLock", MsgBoxStyle.Exclamation, "Incorrect Information")
            txtAdminPW.Text = String.Empty
            txtAdminPW2.Text = String.Empty
            txtAdminPW.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns no value; the outcome is reported by message box. The logo copy runs before any key
    ''' is written, so a failed copy leaves every setting unchanged.
    ''' </summary>
    Private Function WriteINIFile()
        Try
            Dim objIniFile As New IniReader(iniFilePath & "\admin.ini")
            ' Case-insensitive, so when the image already is the startup-folder copy, as after
            ' loading without browsing, nothing is copied. Otherwise any file of that name is
            ' deleted first, since File.Copy without overwrite fails on an existing target.
            If String.Compare(imgPath, Application.StartupPath & "\" & imgName, True) <> 0 Then
                If File.Exists(Application.StartupPath & "\" & imgName) Then
                    File.Delete(Application.StartupPath & "\" & imgName)
                End If

                File.Copy(imgPath, Application.StartupPath & "\" & imgName)
            End If

            objIniFile.Write("VoiceTalk", "ProductName", txtProductName.Text.Trim)
            objIniFile.Write("VoiceTalk", "CompanyName", txtCompanyName.Text.Trim)
            ' The company details are kept beside the program in wl1cck34.dll, where LoadIniParams reads them.
            File.WriteAllText(Application.StartupPath & "\wl1cck34.dll", txtCompanyDetails.Text.Trim)
            objIniFile.Write("VoiceTalk", "CompanyLogo", imgName)
            objIniFile.Write("VoiceTalk", "LoginUserName", txtLoginUN.Text.Trim)
            ' An empty box keeps the stored login password hash; only a newly typed password
            ' replaces it.
            If txtLoginPW.Text.Trim <> String.Empty Then
                objIniFile.Write("VoiceTalk", "LoginPassword", GetHash(txtLoginPW.Text.Trim))
            End If
            objIniFile.Write("VoiceTalk", "SIPLineRegistrationPassword", txtSipPW.Text.Trim)
            objIniFile.Write("VoiceTalk", "NoLines", cmbLines.Text.Trim)
            objIniFile.Write("VoiceTalk", "NoMaxRolePlays", cmbRP.Text.Trim)
            If txtProductKey.Text.Trim <> String.Empty Then
                objIniFile.Write("VoiceTalk", "ProductKey", txtProductKey.Text.Trim)
            End If
            ' The speech key is optional; a blank box leaves any stored value in place.
            If txtSpeechKey.Text.Trim <> String.Empty Then
                objIniFile.Write("VoiceTalk", "SpeechKey", txtSpeechKey.Text.Trim)
            End If
            objIniFile.Write("VoiceTalk", "LineKey", txtLineKey.Text.Trim)
            objIniFile.Write("VoiceTalk", "AdminPanelUserName", txtAdminUN.Text.Trim)
            ' Same rule as the login password: blank means keep the current admin hash.
            If txtAdminPW.Text.Trim <> String.Empty Then
                objIniFile.Write("VoiceTalk", "AdminPanelPassword", GetHash(txtAdminPW.Text.Trim))
            End If
            MsgBox("New Settings Saved. Please Re-start Application For New Settings To Take Effect.", MsgBoxStyle.Information, "New Settings Saved")
        Catch ex As Exception
            ' Any failure in copying or writing lands here and is logged with the full exception
            ' text before the user is told.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                        "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                        "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & _
                        "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                        "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                        "Source Project: " & ex.Source & vbCrLf)
            MsgBox("New Settings Not Saved. Please Try Again.", MsgBoxStyle.Critical, "Error")
        End Try
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If pbFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Takes the text after the last backslash, e.g. C:\Pics\logo.png gives logo.png.
            imgName = pbFileDialog.FileName.Substring(pbFileDialog.FileName.LastIndexOf("\") + 1)
            imgPath = pbFileDialog.FileName
            pbLogo.Load(imgPath)
        End If
    End Sub

    Private Sub frmAdminPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadINIInfo()
    End Sub

    ''' <summary>
    ''' Fills every field from shared values, leaving the login and admin password boxes empty so an
    ''' untouched save keeps their hashes.
    ''' </summary>
    Private Sub LoadINIInfo()
        lblAdminPanel.Text = Common.productName & " Administration Panel"
        txtCompanyName.Text = Common.companyName
        txtCompanyDetails.Text = companyDetails
        imgName = companyLogo
        ' Starting from the startup-folder copy lets an unchanged save skip the copy step in
        ' WriteINIFile.
        imgPath = Application.StartupPath & "\" & imgName
        If File.Exists(imgPath) Then
            pbLogo.Load(imgPath)
        End If
        txtProductName.Text = Common.productName
        txtLoginUN.Text = User
        txtLoginPW.Text = String.Empty
        txtLoginPW2.Text = String.Empty
        ' The SIP password goes into both boxes so the match check passes unless one is edited.
        txtSipPW.Text = SIPPW
        txtSipPW2.Text = SIPPW
        cmbLines.Text = TotalLines
        cmbRP.Text = MaxRoleplays
        txtProductKey.Text = productKey
        txtSpeechKey.Text = speechKey
        txtLineKey.Text = lineSDKKey
        txtAdminUN.Text = adminUserName
        txtAdminPW.Text = String.Empty
        txtAdminPW2.Text = String.Empty
    End Sub

    Private Sub btnLicx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLicx.Click
        ' Shows GetHashLicx of the trimmed text in txtHash; nothing is saved.
        txtHash.Text = GetHashLicx(txtLicx.Text.Trim)
    End Sub

    Private Sub btnEditCompanyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCompanyInfo.Click
        ' Once the child form has been launched, the details box is reloaded from companyDetails
        ' to pick up any change made there.
        LaunchMDIChild(My.Forms.frmCompanyDetails, My.Forms.VoiceTalkMDI, True)
        txtCompanyDetails.Text = companyDetails
    End Sub

#End Region
End Class
