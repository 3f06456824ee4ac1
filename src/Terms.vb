''' <summary>
''' The company's terms of use with the trial or licence notice in lblTrialDisplay. Enter is
''' enabled by the agree box and records that the terms were read; Exit quits the program.
''' Common.ThrowBreachofContract turns it into a one-button notice whose button only closes it.
''' </summary>
Public Class Terms
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTrialDisplay As New System.Windows.Forms.Label
    Friend WithEvents txtTerms As New System.Windows.Forms.TextBox
    Friend WithEvents chkAgreed As New System.Windows.Forms.CheckBox
    Friend WithEvents btnEnter As New System.Windows.Forms.Button
    Friend WithEvents btnExit As New System.Windows.Forms.Button

    Public Sub New()
        Me.Text = "Terms and Conditions"
        Me.ClientSize = New System.Drawing.Size(440, 330)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        lblTrialDisplay.SetBounds(12, 10, 416, 24)
        lblTrialDisplay.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        lblTrialDisplay.ForeColor = System.Drawing.Color.DarkRed
        txtTerms.SetBounds(12, 40, 416, 210)
        ' Read-only with a vertical scroll bar, so the terms can be scrolled through but not
        ' edited.
        txtTerms.Multiline = True
        txtTerms.ReadOnly = True
        txtTerms.ScrollBars = ScrollBars.Vertical
        ' The company details follow the terms after a blank line and are read once, when the
        ' window is built.
        txtTerms.Text = "This software is licensed, not sold, to the company named below for training its own staff. " & _
            "It may not be copied, resold or used past the end of its trial or licence period. " & _
            "The licence check may not be removed or bypassed." & vbCrLf & vbCrLf & Common.companyDetails
        chkAgreed.SetBounds(12, 258, 416, 22)
        chkAgreed.Text = "I have read and agree to the terms above"
        btnEnter.SetBounds(262, 292, 80, 26)
        btnEnter.Text = "Enter"
        ' Enter cannot be used until the agree box is ticked; the box's handler turns it on and
        ' off with the tick.
        btnEnter.Enabled = False
        btnExit.SetBounds(348, 292, 80, 26)
        btnExit.Text = "Exit"
        Me.Controls.AddRange(New Control() {lblTrialDisplay, txtTerms, chkAgreed, btnEnter, btnExit})
    End Sub

    Private Sub chkAgreed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAgreed.CheckedChanged
        btnEnter.Enabled = chkAgreed.Checked
    End Sub

    Private Sub btnEnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        ' Because the box must also be visible, Enter records False while the agree box is hidden,
        ' even if it is ticked.
        SetTermsRead = chkAgreed.Visible AndAlso chkAgreed.Checked
        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The terms are marked unread before leaving. Application.Exit then closes every open
        ' window and ends the message loop, so the program stops instead of carrying on past this
        ' window.
        SetTermsRead = False
        Me.Close()
        Application.Exit()
    End Sub
End Class
