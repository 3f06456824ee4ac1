' Gates admin access: OK requires a non-empty user name, then compares the lowercased typed name
' with the trimmed stored admin name and the hash of the trimmed password with the stored admin
' password. A match sets the shared isAdminLoggedIn flag and closes the form. Cancel closes
' without touching the flag, and loading shows an optional logo. Clicks and caught exceptions go
' to LoggerTech.
Imports System.IO

Public Class frmAdminLogin

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        ' sender is late-bound here, so it must expose Text, Name and Parent.
        LoggerTech("Command Squence" & vbCrLf & vbCrLf & "Button Face Text  : " & sender.Text.ToString() & vbCrLf & "Button Name       : " & sender.Name.ToString() & vbCrLf & "Parent Face Text  :" & sender.Parent.Text() & vbCrLf & "Parent Name       : " & sender.Parent.Name.ToString() & vbCrLf)

        Try
            If ValidateForm() = True Then
                ' Only the typed name is lowercased, and the password is trimmed before hashing,
                ' so surrounding spaces don't count.
                If txtUN.Text.ToLower = adminUserName.Trim And GetHash(txtPW.Text.Trim) = adminPassword Then
                    ' Code that opened this form reads this flag after it closes.
                    isAdminLoggedIn = True
                    Me.Close()
                Else
                    MsgBox("Login Failed!", MsgBoxStyle.Critical, "VoiceTalk Admin - Login")
                    ' The form stays open on failure, so the user can retry.
                    isAdminLoggedIn = False
                End If
            End If
        Catch ex As Exception
            ' Errors are only logged; the form stays open.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub

    Private Function ValidateForm()
        Try
            If txtUN.Text = String.Empty Then
                MsgBox("User Name Cannot Be Empty", MsgBoxStyle.Critical, "VoiceTalk Admin - Login")
                Return False
            End If

            ' Any non-empty name passes, even spaces alone.
            Return True
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Function

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click

        LoggerTech("Command Squence" & vbCrLf & vbCrLf & "Button Face Text  : " & sender.Text.ToString() & vbCrLf & "Button Name       : " & sender.Name.ToString() & vbCrLf & "Parent Face Text  :" & sender.Parent.Text() & vbCrLf & "Parent Name       : " & sender.Parent.Name.ToString() & vbCrLf)

        ' Cancel leaves isAdminLoggedIn at whatever value it already held.
        Me.Close()
    End Sub

    Private Sub frmAdminLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If companyLogo Is String.Empty Then Exit Sub
        ' The logo is looked up in the startup folder; if the file is absent, the picture box
        ' keeps its design-time image.
        If File.Exists(Application.StartupPath & "\" & companyLogo) Then
            LogoPictureBox.Load(Application.StartupPath & "\" & companyLogo)
            LogoPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
        End If

    End Sub

End Class
