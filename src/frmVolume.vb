''' <summary>
''' Volume dialog that forwards speaker and microphone slider scrolls and mute toggles to the
''' MainForm default instance. The scroll handlers pass no slider value. On load it stores both
''' slider controls in Common.
''' </summary>
Public Class frmVolume

    Private Sub SliderSpkVol_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderSpkVol.Scroll
        MainForm.SetSpkVolume()
    End Sub

    Private Sub SliderMicVol_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderMicVol.Scroll
        MainForm.SetMicVolume()
    End Sub

    Private Sub CheckSpkMute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSpkMute.CheckedChanged
        ' sender is late-bound here, so Checked is looked up at run time on the checkbox that
        ' raised the event.
        MainForm.MuteSPK(sender.Checked)
    End Sub

    Private Sub CheckMuteMic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMuteMic.CheckedChanged
        MainForm.MuteMic(sender.Checked)
    End Sub

    Private Sub frmVolume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common.SliderSpkVol = SliderSpkVol
        Common.SliderMicVol = SliderMicVol
    End Sub
End Class
