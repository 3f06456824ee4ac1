''' <summary>
''' Lets the user view and edit a free-text comments file for one roleplay number. The constructor
''' stores the number, Load uses it for the title and reads the file into the text box, and the
''' Close button writes the box back to the same file.
''' </summary>
Public Class frmCommentsBox
    Private RoleplayNo As Integer
    Public Sub New(ByVal iRoleplayNo As Integer)
        MyBase.New()
        Me.RoleplayNo = iRoleplayNo
        InitializeComponent()
    End Sub
    Private Sub frmCommentsBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Roleplay " & Me.RoleplayNo.ToString
        lbTop.Text = "Roleplay " & Me.RoleplayNo.ToString
        Load_Comments()
    End Sub
    Private Sub Load_Comments()
        Dim instream As System.IO.FileStream
        Dim reader As System.IO.StreamReader
        ' For roleplay 3 the path is ProjectFolder\ProjectName_Roleplay3_Comments.txt; if no file
        ' exists yet, the box starts empty.
        If System.IO.File.Exists(Common.ProjectFolder & "\" & Common.ProjectName & "_Roleplay" & Me.RoleplayNo.ToString & "_Comments.txt") = True Then
            instream = New System.IO.FileStream(Common.ProjectFolder & "\" & Common.ProjectName & "_Roleplay" & Me.RoleplayNo.ToString & "_Comments.txt", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            reader = New System.IO.StreamReader(instream)
            txtComments.Text = reader.ReadToEnd
            reader.Close()
        Else
            txtComments.Text = String.Empty
        End If
    End Sub
    Private Sub Save_Comments()
        Dim outstream As System.IO.FileStream
        Dim writer As System.IO.StreamWriter
        ' FileMode.Create truncates an existing file, so the box's text fully replaces earlier
        ' comments, even when it is empty.
        outstream = New System.IO.FileStream(Common.ProjectFolder & "\" & Common.ProjectName & "_Roleplay" & Me.RoleplayNo.ToString & "_Comments.txt", System.IO.FileMode.Create, System.IO.FileAccess.Write)
        writer = New System.IO.StreamWriter(outstream)
        writer.Write(Me.txtComments.Text)
        writer.Flush()
        writer.Close()
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Saving happens only through this button.
        Save_Comments()
        Me.Close()
    End Sub
End Class
