Partial Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents fraBuntRating As System.Windows.Forms.GroupBox
	Public WithEvents _chkIFDefense_12 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_11 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_10 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_9 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_8 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_7 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_1 As System.Windows.Forms.CheckBox
	Public WithEvents _chkIFDefense_0 As System.Windows.Forms.CheckBox
	Public WithEvents lblDefense As System.Windows.Forms.Label
	Public WithEvents fraIFDefense As System.Windows.Forms.GroupBox
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents Text1 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents OptBatting As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents chkError As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkIFDefense As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents cmdChart As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents optBallpark As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optClutch As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optError As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optJump As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optK9 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optLocation As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optMonth As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optPBRating As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optRange As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optSurface As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optTime As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optWind As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optYear As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
#End Region 
End Class
