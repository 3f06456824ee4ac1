' Registration form that joins six key boxes into one key and compares its GetHash result with the
' first line of a file on disk. On a match it stores the key through WriteINIFile, sets
' VoiceTalkMDI.freezeMDI to False and closes. A mismatch calls ThrowBreachofContract, and when the
' file doesn't exist the click does nothing. Each key box moves focus onward at four characters;
' Exit sets freezeMDI to True before closing.
Imports System.IO
Imports System.IO.StreamReader

Public Class enterPIK

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Dim AppServer As String = "C:\WINDOWS\system32\sys32vt.dll"
        ' Each part is trimmed and joined without separators, so spaces around a part don't change
        ' the key.
        Dim appKey As String = txtPIK1.Text.Trim & txtPIK2.Text.Trim & txtPIK3.Text.Trim & txtPIK4.Text.Trim & txtPIK5.Text.Trim & txtPIK6.Text.Trim

        If File.Exists(AppServer) Then

            Dim fs As New FileStream(AppServer, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(fs)
            Dim pikHash As String = sr.ReadLine

            sr.Close()
            fs.Close()

            ' Only the first line of the file counts, trimmed before it is compared with the hash
            ' of the joined key.
            If pikHash.Trim = GetHash(appKey) Then
                WriteINIFile("PIK", appKey)

                VoiceTalkMDI.freezeMDI = False
                Me.Close()
            Else
                ThrowBreachofContract()

            End If

        End If

    End Sub


    ''' <summary>
    ''' Focus moves on only when the length is exactly four; the last box hands focus to
    ''' btnRegister.
    ''' </summary>
    Private Sub txtPIK1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK1.TextChanged
        If txtPIK1.Text.Length = 4 Then txtPIK2.Focus()
    End Sub

    Private Sub txtPIK2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK2.TextChanged
        If txtPIK2.Text.Length = 4 Then txtPIK3.Focus()
    End Sub

    Private Sub txtPIK3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK3.TextChanged
        If txtPIK3.Text.Length = 4 Then txtPIK4.Focus()
    End Sub

    Private Sub txtPIK4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK4.TextChanged
        If txtPIK4.Text.Length = 4 Then txtPIK5.Focus()
    End Sub

    Private Sub txtPIK5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK5.TextChanged
        If txtPIK5.Text.Length = 4 Then txtPIK6.Focus()
    End Sub

    Private Sub txtPIK6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIK6.TextChanged
        If txtPIK6.Text.Length = 4 Then btnRegister.Focus()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        VoiceTalkMDI.freezeMDI = True
        Me.Close()
    End Sub
End Class
