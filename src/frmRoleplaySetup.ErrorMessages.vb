Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the error code the phone control reports at the moment of the call, shows a plain
    ''' message for it, and writes the same text to the technical log. Call it right after a control
    ''' call that failed, before anything else can change that code. Only codes 10 through 37 are
    ''' mapped. Any other value, such as 0, 9 or 38, shows nothing and logs nothing, so new codes
    ''' must be added here to be seen at all.
    ''' </summary>
    Sub ErrorMessages()
        ' The Try covers reading the code as well as every box and every log call. A failure
        ' anywhere therefore leaves by the Catch, and the If tests after that point are skipped.
        ' Skipping them changes nothing on screen, because at most one constant can match. The Sub
        ' returns no value and sets no field, so the caller cannot learn from it whether a message
        ' was shown. For example, a code of 38 passes every test and returns silently.
        Try
            ' The result is held as Object, so every comparison below is late-bound. This only
            ' compiles with Option Strict Off. A Nothing result compares as zero and matches no
            ' branch. A value that cannot be turned into a number throws and ends up in the Catch
            ' block.
            Dim ReturnValue As Object = VaxSIPUserAgentOCX.GetVaxObjectError()
            ' The checks are separate Ifs rather than ElseIf. Since each tests a different
            ' constant, at most one branch runs per call, but all of them are still evaluated.
            ' Keep the constants unique, or one code would produce two boxes and two log entries.
            If ReturnValue = 10 Then
                ' MsgBox is modal, so the log entry below is written only after the user closes
                ' this box. The same text is repeated in the Exception on the next line. A wording
                ' change has to be made in both places, or the log and the screen will disagree.
                MsgBox("You are not Online, please click the 'Online' button first.", MsgBoxStyle.Exclamation)
                ' This Exception is built only to give the log the same layout as real errors. It
                ' is never thrown, so it carries no stack trace. GetBaseException returns the same
                ' object, so the "Base Exception" part repeats the "Error Message" part.
                Dim ShownError As New Exception("You are not Online, please click the 'Online' button first.")
                ' TargetSite is Nothing on an exception that was never thrown, so the If guard
                ' keeps this line from throwing. If Source is Nothing, VB's & operator treats it
                ' as an empty string. For example, code 22 logs "Internal Error", then the
                ' exception text, and then "Description   : Provided SIP URI is not valid.".
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' The comparison is late-bound, so it works on the converted value rather than on the
            ' exact type. A Short or Double holding 11 matches here just as an Integer would. A
            ' value such as 11.5 equals none of the constants and falls through every branch.
            If ReturnValue = 11 Then
                ' This is shown when the local port cannot be opened. The message tells the user
                ' that another running softphone is the likely cause, so that they close it before
                ' trying again.
                MsgBox("Cann't open local communication port. Another softphone (x-Ten, x-lite or skype etc) is already running. Please close it first.", MsgBoxStyle.Exclamation)
                ' Each branch declares its own ShownError. A Dim inside an If block is limited to
                ' that block, so the same name can be reused in every branch without a clash, and
                ' no exception object outlives the call.
                Dim ShownError As New Exception("Cann't open local communication port. Another softphone (x-Ten, x-lite or skype etc) is already running. Please close it first.")
                ' With the example of code 11, the first field reads "Error Message :
                ' System.Exception: " followed by the box text. No stack trace lines follow it,
                ' because nothing was thrown. The five labels are padded to the same width so that
                ' their colons line up in the log. Any new label should be padded the same way.
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' An invalid key is handled exactly like the other codes. Nothing here sets a flag or
            ' disables the control, so the caller decides whether the program keeps going after
            ' this message.
            If ReturnValue = 12 Then
                ' No title argument is passed to MsgBox, so the caption is the application's
                ' title. The Exclamation style alone gives only an OK button, so the user can do
                ' nothing but acknowledge the message. The return value is discarded.
                MsgBox("License Key is not valid.", MsgBoxStyle.Exclamation)
                ' The code number itself is never written to the log, and the header is "Internal
                ' Error" for every code. To tell codes apart in the log you must read the
                ' Description field. Two codes that share one message text would be
                ' indistinguishable there.
                Dim ShownError As New Exception("License Key is not valid.")
                ' The whole entry goes to the logger as a single string, with a blank line between
                ' fields because each field ends in two vbNewLine pairs. The last field ends in a
                ' single newline. Consecutive entries therefore sit closer together than the
                ' fields inside one entry.
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Code 13 concerns the control's own start-up, not the user's hardware. Unlike codes
            ' 10, 11 and 14 to 17, its message offers the user no step to take.
            If ReturnValue = 13 Then
                'Windows Task initialialize fail
                MsgBox("Fail to initialize VaxVoIP task window.", MsgBoxStyle.Exclamation)
                ' The text passed to the Exception must match the box above word for word.
                ' Otherwise the Description field in the log will not match what the user reports
                ' seeing.
                Dim ShownError As New Exception("Fail to initialize VaxVoIP task window.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 14 and 15 mean a device could not be opened or is held by something else.
            ' Codes 16 and 17 below mean the device was never opened. Keep the two pairs distinct
            ' when editing the messages.
            If ReturnValue = 14 Then
                ' MsgBox blocks the calling thread until the user clicks OK. If this Sub runs
                ' inside an event raised by the phone control, that handler does not return, and
                ' the next call to the control does not happen, until the box is closed.
                MsgBox("Cann't access Input/Mic device or device is already in use.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Cann't access Input/Mic device or device is already in use.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' In codes 14 to 19 an even code always refers to the input or mic side and an odd
            ' code to the output or speaker side. So 14 and 15, 16 and 17, and 18 and 19 are
            ' pairs. Keep that pattern if messages are reworded.
            If ReturnValue = 15 Then
                MsgBox("Cann't access Output/Speaker device or device is already in use.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Cann't access Output/Speaker device or device is already in use.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Code 16 is the input half of its pair and 17 the output half. The user learns which
            ' device to open, but not which call failed, because this Sub receives no arguments.
            If ReturnValue = 16 Then
                MsgBox("Input/Mic device is not open.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Input/Mic device is not open.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 17 Then
                MsgBox("Output/Speaker device is not open.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Output/Speaker device is not open.")
                ' As in every branch, the log is written only after the modal box above is
                ' dismissed. A user who leaves the box open delays the log entry by the same
                ' amount of time.
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 18 and 19 concern volume control rather than device access. The message tells
            ' the user that their sound hardware lacks the feature, not that it failed.
            If ReturnValue = 18 Then
                MsgBox("Your sound device does not support mic volume.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Your sound device does not support mic volume.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Code 19 is the speaker counterpart of 18. Both tell the user that their hardware
            ' lacks a feature, so retrying the same action will not make the message go away.
            If ReturnValue = 19 Then
                MsgBox("Your sound device does not support speaker volume.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Your sound device does not support speaker volume.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Code 20 covers recording as a whole. The wave-file codes that follow narrow the
            ' failure down to one file step.
            If ReturnValue = 20 Then
                MsgBox("Recording media initialization fail.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Recording media initialization fail.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 21 and 35 to 37 all concern wave files: opening, reading, writing and format.
            ' Code 20 covers the recording media as a whole.
            If ReturnValue = 21 Then
                ' Code 21 covers opening the file. Reading, writing and format problems are
                ' reported separately under 35, 36 and 37, so a file that opens but cannot be read
                ' shows a different message.
                MsgBox("Cann't open the wave file.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Cann't open the wave file.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 22 Then
                ' The Sub has no parameters, so the message cannot name the URI that was rejected.
                ' Adding that detail would mean changing the signature and every call site.
                MsgBox("Provided SIP URI is not valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Provided SIP URI is not valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 23 Then
                ' The message does not say which codec was requested. Only the control that
                ' reported code 23 knew that, and this Sub reads nothing from it except the
                ' number.
                MsgBox("Codec is not supported.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Codec is not supported.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 24 Then
                ' The acronym is spelled out in the text the user sees. The same expanded text is
                ' what the log records under Description.
                MsgBox("Error to create SDP (Session Description Protocol) request.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Error to create SDP (Session Description Protocol) request.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 25 to 27 point the user back to the SIP URI, as code 22 does, because a bad
            ' URI is the cause named for these request failures. Code 28, which covers
            ' disconnecting, does not mention the URI.
            If ReturnValue = 25 Then
                MsgBox("Error to create CONNECTION request. Please check the provided SIP URI is valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Error to create CONNECTION request. Please check the provided SIP URI is valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 26 Then
                ' REGISTER here and UN-REGISTER in the next branch share the same closing hint.
                ' Edit both if the advice about the SIP URI changes.
                MsgBox("Error to create REGISTER request. Please check the provided SIP URI is valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Error to create REGISTER request. Please check the provided SIP URI is valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 27 Then
                MsgBox("Error to create UN-REGISTER request. Please check the provided SIP URI is valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Error to create UN-REGISTER request. Please check the provided SIP URI is valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 28 Then
                ' Code 28 is the last of the request-building codes, which run from 24 to 28. It
                ' is the only code in that range with neither an expanded name nor a hint for the
                ' user.
                MsgBox("Error to create DISCONNECT request.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Error to create DISCONNECT request.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 29 to 31 and 34 describe the state of the selected line. The user can act on
            ' these by choosing or opening another line.
            If ReturnValue = 29 Then
                ' The message does not include the line number that was rejected, because that
                ' value never reaches this Sub. The user sees only that the choice of line was
                ' wrong.
                MsgBox("Line No is not valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Line No is not valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 30 Then
                ' Code 30 means the chosen line is taken. Code 31 below means it was never opened.
                ' Both point the user toward choosing a different line.
                MsgBox("Line is already busy.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Line is already busy.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 31 Then
                MsgBox("Line is not open.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Line is not open.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            ' Codes 32 and 33 sit inside the 29 to 34 range but do not describe line state. They
            ' report a bad identifier and a bad argument value instead.
            If ReturnValue = 32 Then
                MsgBox("Invalid Call-Id.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Invalid Call-Id.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 33 Then
                ' The message names no particular value, since the Sub has nothing to tell it
                ' which argument was refused. The log entry will be just as general.
                MsgBox("Provided value is not valid.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Provided value is not valid.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 34 Then
                ' Code 34 is the only line-state code that concerns an active voice session, not
                ' whether the line exists or is open.
                MsgBox("Selected line is not in voice session.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Selected line is not in voice session.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 35 Then
                ' Codes 35 to 37 follow the order of work on a file: read, write, then format
                ' checks. They are separate from code 21, which is the failure to open the file at
                ' all.
                MsgBox("Fail to read wave file.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Fail to read wave file.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 36 Then
                MsgBox("Fail to write wave file.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Fail to write wave file.")
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If

            If ReturnValue = 37 Then
                ' Code 37 is the highest value handled. Any higher code, and any code below 10
                ' including 0, leaves the Sub with no box and no log entry.
                MsgBox("Unsupported wave file format.", MsgBoxStyle.Exclamation)
                Dim ShownError As New Exception("Unsupported wave file format.")
                ' This is the last branch inside the Try. After it, the Sub returns normally
                ' unless something above threw. A failure in this call would itself be sent to the
                ' Catch and logged there.
                Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ShownError.ToString() & vbNewLine & vbNewLine & _
                                       "Base Exception: " & ShownError.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                                       "Description   : " & ShownError.Message & vbNewLine & vbNewLine & _
                                       "Target Method : " & If(ShownError.TargetSite Is Nothing, "", ShownError.TargetSite.Name) & vbNewLine & vbNewLine & _
                                       "Source Project: " & ShownError.Source & vbNewLine)
            End If
        Catch ex As Exception
            ' Any exception raised while reading or comparing the code, or while logging, is
            ' caught here and only logged. The caller is never told that error reporting itself
            ' failed, and no message box is shown for it.
            Common.LoggerTech("Internal Error" & vbNewLine & vbNewLine & "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                           "Base Exception: " & ex.GetBaseException().ToString() & vbNewLine & vbNewLine & _
                           "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                           "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                           "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub


    Sub FillLineComboBox()

    End Sub

End Class
