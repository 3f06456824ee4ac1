''' <summary>
''' Small "?" button placed on the forms: a click opens the help pane of the form it sits on, as the
''' main window's help items do.
''' </summary>
Public Class btnHelp
    Inherits System.Windows.Forms.Button

    Public Sub New()
        Me.Text = "?"
        Me.Size = New System.Drawing.Size(22, 21)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        MyBase.OnClick(e)
        Dim ownerForm As Form = Me.FindForm()
        If ownerForm Is Nothing Then Exit Sub
        Common.LaunchHelp(New helpPane(ownerForm.Name, ownerForm.Text), ownerForm, False)
    End Sub
End Class
