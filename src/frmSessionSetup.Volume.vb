Option Explicit On
Imports AxVAXSIPUSERAGENTOCXLib
Partial Public Class frmSessionSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all sixteen hang-up buttons. The sender is matched by reference, and
    ''' button N hangs up slot N-1 because MainForm.HangUp takes a zero-based index.
    ''' </summary>
    Private Sub btnHP_Click( _
         ByVal sender As System.Object, _
         ByVal e As System.EventArgs _
         ) Handles btnHP1.Click, btnHP2.Click, btnHP3.Click, btnHP4.Click, btnHP5.Click, btnHP6.Click, btnHP7.Click, _
                   btnHP8.Click, btnHP9.Click, btnHP10.Click, btnHP11.Click, btnHP12.Click, btnHP13.Click, btnHP14.Click, _
                   btnHP15.Click, btnHP16.Click


        ' sender is typed Object, so Text, Name and Parent are resolved at run time. This logging
        ' runs before the Try, so anything it throws is not caught by the handler below.
        Common.LoggerTech("Command Squence" + vbCrLf + vbCrLf _
                              + "Button Face Text  : " + sender.Text.ToString + vbCrLf _
                              + "Button Name       : " + sender.Name.ToString + vbCrLf _
                              + "Parent Face Text  :" + sender.Parent.Text + vbCrLf _
                              + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf _
                               )

        Dim bHangUp As Boolean

        ' Exceptions are logged and swallowed here, so a failed hang-up never propagates out of
        ' the click handler.
        Try
            ' These are separate If blocks rather than ElseIf, but sender can be only one button,
            ' so at most one block runs per click.
            If sender Is btnHP1 Then

                ' The indicator and selection are cleared before HangUp is called, so they stay
                ' cleared even when HangUp throws.
                pbCalling1.Enabled = False
                pbCalling1.BackColor = Color.Transparent
                chkUser1.Checked = False

                bHangUp = MainForm.HangUp(0)
            End If

            If sender Is btnHP2 Then

                pbCalling2.Enabled = False
                pbCalling2.BackColor = Color.Transparent
                chkUser2.Checked = False

                bHangUp = MainForm.HangUp(1)
            End If

            If sender Is btnHP3 Then

                pbCalling3.Enabled = False
                pbCalling3.BackColor = Color.Transparent
                chkUser3.Checked = False

                bHangUp = MainForm.HangUp(2)
            End If

            If sender Is btnHP4 Then

                pbCalling4.Enabled = False
                pbCalling4.BackColor = Color.Transparent
                chkUser4.Checked = False

                bHangUp = MainForm.HangUp(3)
            End If

            If sender Is btnHP5 Then

                pbCalling5.Enabled = False
                pbCalling5.BackColor = Color.Transparent
                chkUser5.Checked = False

                bHangUp = MainForm.HangUp(4)
            End If

            If sender Is btnHP6 Then

                pbCalling6.Enabled = False
                pbCalling6.BackColor = Color.Transparent
                chkUser6.Checked = False

                bHangUp = MainForm.HangUp(5)
            End If

            If sender Is btnHP7 Then

                pbCalling7.Enabled = False
                pbCalling7.BackColor = Color.Transparent
                chkUser7.Checked = False

                bHangUp = MainForm.HangUp(6)
            End If

            If sender Is btnHP8 Then

                pbCalling8.Enabled = False
                pbCalling8.BackColor = Color.Transparent
                chkUser8.Checked = False

                bHangUp = MainForm.HangUp(7)
            End If

            If sender Is btnHP9 Then

                pbCalling9.Enabled = False
                pbCalling9.BackColor = Color.Transparent
                chkUser9.Checked = False

                bHangUp = MainForm.HangUp(8)
            End If

            If sender Is btnHP10 Then

                pbCalling10.Enabled = False
                pbCalling10.BackColor = Color.Transparent
                chkUser10.Checked = False

                bHangUp = MainForm.HangUp(9)
            End If

            If sender Is btnHP11 Then

                pbCalling11.Enabled = False
                pbCalling11.BackColor = Color.Transparent
                chkUser11.Checked = False

                bHangUp = MainForm.HangUp(10)
            End If

            If sender Is btnHP12 Then

                pbCalling12.Enabled = False
                pbCalling12.BackColor = Color.Transparent
                chkUser12.Checked = False

                bHangUp = MainForm.HangUp(11)
            End If

            If sender Is btnHP13 Then

                pbCalling13.Enabled = False
                pbCalling13.BackColor = Color.Transparent
                chkUser13.Checked = False

                bHangUp = MainForm.HangUp(12)
            End If

            If sender Is btnHP14 Then

                pbCalling14.Enabled = False
                pbCalling14.BackColor = Color.Transparent
                chkUser14.Checked = False

                bHangUp = MainForm.HangUp(13)
            End If

            If sender Is btnHP15 Then

                pbCalling15.Enabled = False
                pbCalling15.BackColor = Color.Transparent
                chkUser15.Checked = False

                bHangUp = MainForm.HangUp(14)
            End If

            If sender Is btnHP16 Then

                pbCalling16.Enabled = False
                pbCalling16.BackColor = Color.Transparent
                chkUser16.Checked = False

                bHangUp = MainForm.HangUp(15)
            End If


        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " + ex.ToString + vbCrLf & vbCrLf & "Base Exception: " + ex.GetBaseException.ToString() + vbCrLf & vbCrLf & "Description   : " + ex.Message + vbCrLf & vbCrLf & "Target Method : " + ex.TargetSite.Name + vbCrLf & vbCrLf & "Source Project: " + ex.Source + vbCrLf)

        End Try


    End Sub

    ''' <summary>
    ''' Opens the volume window as a child of VoiceTalkMDI through the default frmVolume instance.
    ''' Repeated clicks reuse that same instance.
    ''' </summary>
    Private Sub btnVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolume.Click
        Common.LoggerTech("Command Squence" + vbCrLf + vbCrLf _
                              + "Button Face Text  : " + sender.Text.ToString + vbCrLf _
                              + "Button Name       : " + sender.Name.ToString + vbCrLf _
                              + "Parent Face Text  :" + sender.Parent.Text + vbCrLf _
                              + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf _
                               )

        Try
            Common.LaunchMDIChild(frmVolume, VoiceTalkMDI, False)

        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " + ex.ToString + vbCrLf & vbCrLf & "Base Exception: " + ex.GetBaseException.ToString() + vbCrLf & vbCrLf & "Description   : " + ex.Message + vbCrLf & vbCrLf & "Target Method : " + ex.TargetSite.Name + vbCrLf & vbCrLf & "Source Project: " + ex.Source + vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Each tick copies the current speaker and microphone levels into this form's bars and into
    ''' the MDI status bar.
    ''' </summary>
    Private Sub ProgressTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressTimer.Tick

        Try


            ' ProgressBar.Value throws when given a value outside Minimum to Maximum. If that
            ' happens, the remaining bars keep their old values until a later tick succeeds.
            SpkProgBar.Value = MainForm.GetSpkProgress()
            MicProgBar.Value = MainForm.GetMicProgress()
            ' The getters are called again here, so the status bar can show a slightly later
            ' reading than this form's bars.
            VoiceTalkMDI.StatSpkProgBar.Value = MainForm.GetSpkProgress()
            VoiceTalkMDI.StatMicProgBar.Value = MainForm.GetMicProgress()

        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " + ex.ToString + vbCrLf & vbCrLf & "Base Exception: " + ex.GetBaseException.ToString() + vbCrLf & vbCrLf & "Description   : " + ex.Message + vbCrLf & vbCrLf & "Target Method : " + ex.TargetSite.Name + vbCrLf & vbCrLf & "Source Project: " + ex.Source + vbCrLf)

        End Try
    End Sub

End Class
