Imports System.Threading
Imports System.Data.SqlClient
Imports AxVaxSipUserAgentOCXLib
Imports System.Data.OleDb
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles

Partial Public Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
