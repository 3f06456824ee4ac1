' Fills six text boxes with random letters when the form loads and, on exit, writes a hash of all
' the letters to a file. Each letter comes from a cryptographic generator through NextLetterNo and
' is mapped by GenLetter. btnExit_Click joins the boxes in the order they were filled, so the
' stored hash covers every group.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography

Public Class dipPIK
    Private Sub dipPIK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rng As RandomNumberGenerator = RandomNumberGenerator.Create()
        Dim rand_no As Integer = NextLetterNo(rng)
        Dim ctr As Integer
        ' Each loop appends four letters to its box, so the six loops give 24 letters, added after
        ' any text the box already holds.
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK1.Text = txtPIK1.Text + GenLetter(rand_no)
        Next
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK2.Text = txtPIK2.Text + GenLetter(rand_no)
        Next
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK3.Text = txtPIK3.Text + GenLetter(rand_no)
        Next
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK4.Text = txtPIK4.Text + GenLetter(rand_no)
        Next
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK5.Text = txtPIK5.Text + GenLetter(rand_no)
        Next
        For ctr = 0 To 3
            rand_no = NextLetterNo(rng)
            txtPIK6.Text = txtPIK6.Text + GenLetter(rand_no)
        Next
    End Sub

    Private Function NextLetterNo(ByVal rng As RandomNumberGenerator) As Integer
        Dim buf(3) As Byte
        rng.GetBytes(buf)
        ' Reads four random bytes as an unsigned value, takes it modulo 25 and adds one, giving 1
        ' to 25; for example 27 mod 25 = 2, plus 1 = 3, which GenLetter turns into "C".
        Return CInt(BitConverter.ToUInt32(buf, 0) Mod 25UI) + 1
    End Function

    ''' <summary>
    ''' Maps 1 to "A" up to 26 to "Z"; a number outside that range matches no case.
    ''' </summary>
    Private Function GenLetter(ByVal xx As Integer)
        Select Case xx
            Case 1
                Return "A"
            Case 2
                Return "B"
            Case 3
                Return "C"
            Case 4
                Return "D"
            Case 5
                Return "E"
            Case 6
                Return "F"
            Case 7
                Return "G"
            Case 8
                Return "H"
            Case 9
                Return "I"
            Case 10
                Return "J"
            Case 11
                Return "K"
            Case 12
                Return "L"
            Case 13
                Return "M"
            Case 14
                Return "N"
            Case 15
                Return "O"
            Case 16
                Return "P"
            Case 17
                Return "Q"
            Case 18
                Return "R"
            Case 19
                Return "S"
            Case 20
                Return "T"
            Case 21
                Return "U"
            Case 22
                Return "V"
            Case 23
                Return "W"
            Case 24
                Return "X"
            Case 25
                Return "Y"
            Case 26
                Return "Z"
        End Select
    End Function

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Dim pathFile As String = "C:\WINDOWS\system32\sys32vt.dll"
        ' Each box is trimmed before joining, so stray spaces do not change the hashed value.
        Dim strPIK As String = txtPIK1.Text.Trim + txtPIK2.Text.Trim + txtPIK3.Text.Trim + txtPIK4.Text.Trim + txtPIK5.Text.Trim + txtPIK6.Text.Trim
        ' FileMode.Create replaces any earlier file, so only the latest hash is kept.
        Dim fs As New FileStream(pathFile, FileMode.Create, FileAccess.Write)
        Dim strWriter As New StreamWriter(fs)
        strWriter.WriteLine(Common.GetHash(strPIK))
        strWriter.Close()
        fs.Close()
        ' The flag is set only after the file is written and closed; if writing throws, it stays
        ' unset and the form stays open.
        VoiceTalkMDI.factoryInstall = True
        Me.Close()
    End Sub
End Class
