''' <summary>
''' Asks how many roleplays to run, at most Common.MaxRoleplays. Start sets NoRoleplay and
''' isRoleplay; closing the window any other way leaves isRoleplay False.
''' </summary>
Public Class RoleplayNo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbCount As New System.Windows.Forms.ComboBox
    Friend WithEvents btnStart As New System.Windows.Forms.Button

    Public Sub New()
        Me.Text = "Roleplays"
        Me.ClientSize = New System.Drawing.Size(260, 80)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Controls.Add(New Label With {.Text = "Number of roleplays:", .Location = New Point(10, 14), .AutoSize = True})
        cmbCount.SetBounds(150, 10, 95, 21)
        btnStart.SetBounds(170, 44, 75, 26)
        btnStart.Text = "Start"
        Me.Controls.AddRange(New Control() {cmbCount, btnStart})
    End Sub

    Private Sub RoleplayNo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on every load, so the caller finds True only when Start was pressed during this
        ' showing.
        isRoleplay = False
        cmbCount.Items.Clear()
        ' The items are the strings "1" to MaxRoleplays; if MaxRoleplays is below 1, the list
        ' stays empty and nothing is selected.
        For Count As Integer = 1 To MaxRoleplays
            cmbCount.Items.Add(Count.ToString())
        Next
        If cmbCount.Items.Count > 0 Then cmbCount.SelectedIndex = 0
    End Sub

    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim Count As Integer
        ' The typed Text is parsed rather than the selected item, because the box can be typed
        ' into. With MaxRoleplays 5, an entry of "7", "0" or "x" shows the message and the window
        ' stays open.
        If Not Integer.TryParse(cmbCount.Text, Count) OrElse Count < 1 OrElse Count > MaxRoleplays Then
            MsgBox("Please choose between 1 and " & MaxRoleplays.ToString() & " roleplays.", MsgBoxStyle.Exclamation, Common.productName)
            Exit Sub
        End If
        NoRoleplay = Count
        isRoleplay = True
        Me.Close()
    End Sub
End Class
