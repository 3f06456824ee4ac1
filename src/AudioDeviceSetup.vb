''' <summary>
''' Lets the user choose an audio input and output device and toggle eight on/off audio and codec
''' settings. On load, the two device lists are filled through MainForm and each checkbox is copied
''' from its shared setting. Each checkbox handler then writes its new state straight back to that
''' setting, so a toggle takes effect in the shared value at once, not when Save is pressed. Save
''' stores the selected list positions, raises the device-selected flag, calls eight MainForm
''' methods and closes the form. Every handler logs exceptions through LoggerTech and swallows them,
''' so no error leaves the form.
''' </summary>
Public Class AudioDeviceSetup

    ''' <summary>
    ''' Fires only when the checked state actually changes, whether by a click or by SetInitial
    ''' loading a value.
    ''' </summary>
    Private Sub CheckEchoCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEchoCancel.CheckedChanged

        Try
            ' sender is typed as Object, so Checked is resolved by late binding at run time; any
            ' control without a Checked member would throw here and be logged below.
            SetEchoNoiseCancellation = sender.Checked
        Catch exc As Exception
            ' The exception is logged with its full text, base exception, message, failing method
            ' and source, and is not rethrown, so the form stays open and usable.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the echo handler: the shared flag follows the checkbox immediately.
    ''' </summary>
    Private Sub CheckAGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAGC.CheckedChanged

        Try
            ' The new value is already visible to other code before Save is pressed; closing the
            ' form without saving does not undo it.
            SetAGC = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors CheckMicBoost into its shared flag; SetInitial performs the reverse copy.
    ''' </summary>
    Private Sub CheckMicBoost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMicBoost.CheckedChanged

        Try
            SetMicBoost = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors CheckDisturb into its shared flag on each change.
    ''' </summary>
    Private Sub CheckDisturb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDisturb.CheckedChanged

        Try
            SetDoNotDisturb = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Codec flag: mirrors CheckGSM610 into its shared setting on each change.
    ''' </summary>
    Private Sub CheckGSM610_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGSM610.CheckedChanged

        Try
            SetGSM610 = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Codec flag: mirrors CheckiLBC into its shared setting on each change.
    ''' </summary>
    Private Sub CheckiLBC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckiLBC.CheckedChanged

        Try
            SetiLBC = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Codec flag: mirrors CheckG711A into its shared setting on each change.
    ''' </summary>
    Private Sub CheckG711A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckG711A.CheckedChanged

        Try
            SetG711ALaw = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Codec flag: mirrors CheckG711U into its shared setting; it is the last of the eight,
    ''' matching the last line of SetInitial.
    ''' </summary>
    Private Sub CheckG711U_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckG711U.CheckedChanged

        Try
            SetG711ULaw = sender.Checked
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Runs once when the form is first shown, before the user can touch any control.
    ''' </summary>
    Private Sub AudioDeviceSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            SetInitial()
        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Fills both device lists first, then sets the checkboxes, so the lists are populated before
    ''' Save can read their selections.
    ''' </summary>
    Private Sub SetInitial()
        Try
            ' MainForm receives the list controls themselves and fills them; their SelectedIndex
            ' is what Save later stores.
            MainForm.UpdateAudioIn(ListAudioIn)
            MainForm.UpdateAudioOut(ListAudioOut)

            ' Setting Checked fires the matching CheckedChanged handler only when the value
            ' differs, and that handler writes the same value back, so loading leaves the shared
            ' settings unchanged.
            CheckEchoCancel.Checked = SetEchoNoiseCancellation
            CheckAGC.Checked = SetAGC
            CheckMicBoost.Checked = SetMicBoost
            CheckDisturb.Checked = SetDoNotDisturb
            CheckGSM610.Checked = SetGSM610
            CheckiLBC.Checked = SetiLBC
            CheckG711A.Checked = SetG711ALaw
            CheckG711U.Checked = SetG711ULaw

        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Logs the click, then saves and closes.
    ''' </summary>
    Private Sub btnSaveAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAudio.Click
        ' Reads the button's and its parent's text and name through late binding; this runs before
        ' the Try, so an exception here is not caught by the handler below.
        LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                    "Button Face Text  : " & sender.Text.ToString() & vbCrLf & _
                    "Button Name       : " & sender.Name.ToString() & vbCrLf & _
                    "Parent Face Text  :" + sender.Parent.Text + vbCrLf + _
                    "Parent Name       : " + sender.Parent.Name.ToString() + vbCrLf)

        Try

            ' SaveAudioSettings catches and logs its own exceptions, so it returns normally even
            ' when a step inside it fails.
            SaveAudioSettings()

            ' Because of that, the form closes even if saving stopped partway.
            Me.Close()

        Catch exc As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Records the device choice and asks MainForm to apply each setting; the order matters because
    ''' the flag and indices are stored before any MainForm call can throw.
    ''' </summary>
    Private Sub SaveAudioSettings()

        Try
            ' Raised first, so it stays set even if a later step fails.
            AudioDeviceSelected = True

            ' SelectedIndex is the zero-based list position, for example 2 when the third device
            ' is chosen, and -1 when nothing is selected; that -1 is stored unchanged.
            AudioInDevice = ListAudioIn.SelectedIndex
            AudioOutDevice = ListAudioOut.SelectedIndex

            ' Eight calls, one per checkbox, in the same order as the handlers; if one throws, the
            ' rest are skipped and the exception is logged below.
            MainForm.SetCheckEchoCancel()
            MainForm.setCheckAGC()
            MainForm.setCheckMicBoost()
            MainForm.setCheckDisturb()
            MainForm.setCheckGSM610()
            MainForm.setCheckiLBC()
            MainForm.setCheckG711A()
            MainForm.setCheckG711U()
        Catch exc As Exception
            ' Errors are logged here rather than passed up, which is why the Save handler still
            ' closes the form afterwards.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
            "Error Message : " & exc.ToString() & vbCrLf & vbCrLf & _
            "Base Exception: " & exc.GetBaseException().ToString() & vbCrLf & vbCrLf & _
            "Description   : " & exc.Message & vbCrLf & vbCrLf & _
            "Target Method : " & exc.TargetSite.Name() & vbCrLf & vbCrLf & _
            "Source Project: " & exc.Source & vbCrLf)

        End Try
    End Sub
End Class
