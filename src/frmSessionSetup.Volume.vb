' Handles two events on the session setup form. The Volume button opens the volume form as a child
' of the main MDI window. A timer copies speaker and microphone progress readings from MainForm
' into this form's bars and into the MDI status bars. Any exception in either handler is logged
' through Common.LoggerTech rather than raised.
Option Explicit On
Imports AxVAXSIPUSERAGENTOCXLib
Partial Public Class frmSessionSetup
    Inherits System.Windows.Forms.Form

    Private Sub btnVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolume.Click
        ' Logs the pressed button and its parent, which are read late-bound from sender, before
        ' the child form is launched.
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

    Private Sub ProgressTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressTimer.Tick

        Try


            ' Each getter is called twice per tick, so the form bars and status bars can show
            ' readings taken moments apart. A value outside a bar's range throws, and the bars
            ' after it stay unchanged for that tick.
            SpkProgBar.Value = MainForm.GetSpkProgress()
            MicProgBar.Value = MainForm.GetMicProgress()
            VoiceTalkMDI.StatSpkProgBar.Value = MainForm.GetSpkProgress()
            VoiceTalkMDI.StatMicProgBar.Value = MainForm.GetMicProgress()

        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " + ex.ToString + vbCrLf & vbCrLf & "Base Exception: " + ex.GetBaseException.ToString() + vbCrLf & vbCrLf & "Description   : " + ex.Message + vbCrLf & vbCrLf & "Target Method : " + ex.TargetSite.Name + vbCrLf & vbCrLf & "Source Project: " + ex.Source + vbCrLf)

        End Try
    End Sub

End Class
