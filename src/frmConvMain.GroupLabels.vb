Option Strict Off
Option Explicit On
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents lets handlers in other parts of this partial class attach to these labels with
	''' Handles clauses.
	''' </summary>
	Public WithEvents _lblName_0 As System.Windows.Forms.Label
	''' <summary>
	''' A LabelArray addresses labels by a Short index. The six _lblIGConst_ fields below are
	''' numbered 0 to 5.
	''' </summary>
	Public WithEvents lblIGConst As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents _lblIGConst_5 As System.Windows.Forms.Label
	Public WithEvents _lblIGConst_4 As System.Windows.Forms.Label
	Public WithEvents _lblIGConst_3 As System.Windows.Forms.Label
	Public WithEvents _lblIGConst_2 As System.Windows.Forms.Label
	Public WithEvents _lblIGConst_1 As System.Windows.Forms.Label
	Public WithEvents _lblIGConst_0 As System.Windows.Forms.Label
	''' <summary>
	''' Eight numbered labels, _lblUName_0 to _lblUName_7, are declared for this array.
	''' </summary>
	Public WithEvents lblUName As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents _lblUName_7 As System.Windows.Forms.Label
	Public WithEvents _lblUName_6 As System.Windows.Forms.Label
	Public WithEvents _lblUName_5 As System.Windows.Forms.Label
	Public WithEvents _lblUName_4 As System.Windows.Forms.Label
	Public WithEvents _lblUName_3 As System.Windows.Forms.Label
	Public WithEvents _lblUName_2 As System.Windows.Forms.Label
	Public WithEvents _lblUName_1 As System.Windows.Forms.Label
	Public WithEvents _lblUName_0 As System.Windows.Forms.Label
End Class
