Partial Class frmSessionSetup
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents CheckRegisterToProxy As System.Windows.Forms.CheckBox
	Public WithEvents EditDisplayName As System.Windows.Forms.TextBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents EditTotalLines As System.Windows.Forms.TextBox
	Public WithEvents CheckEnableSoundDevice As System.Windows.Forms.CheckBox
	Public WithEvents EditOutBoundProxy As System.Windows.Forms.TextBox
	Public WithEvents BtnOnline As System.Windows.Forms.Button
	Public WithEvents EditSIPProxy As System.Windows.Forms.TextBox
	Public WithEvents EditLoginPwd As System.Windows.Forms.TextBox
	Public WithEvents EditLoginId As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents BtnClearLog As System.Windows.Forms.Button
	Public WithEvents ListStatusLog As System.Windows.Forms.ListBox
#End Region 
End Class
