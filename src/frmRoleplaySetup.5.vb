Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each roleplay signs in its own control as its own user; the SIP helper drives that control.
    ''' </summary>
    Private objSIP As clsSIP
    Private ReadOnly Property SIP() As clsSIP
        Get
            If objSIP Is Nothing Then
                objSIP = New clsSIP()
                objSIP.VaxSIPUserAgentOCX = VaxSIPUserAgentOCX
            End If
            Return objSIP
        End Get
    End Property

    Private Function InitVaxVoIPObject(ByVal MyIP As String, ByVal FromURI As String, ByVal EditOutBoundProxy As String, ByVal EditSIPProxy As String, ByVal EditLoginId As String, ByVal EditLoginPwd As String, ByVal CheckEnableSoundDevice As Boolean) As Boolean
        Return SIP.InitVaxVoIPObject(MyIP, FromURI, EditOutBoundProxy, EditSIPProxy, EditLoginId, EditLoginPwd, CheckEnableSoundDevice, TotalLines.ToString())
    End Function

    Private Function OpenLines(ByVal MyIP As String, ByVal TotalNoOfLine As Short) As Boolean
        Return SIP.OpenLines(MyIP, TotalNoOfLine)
    End Function

End Class
