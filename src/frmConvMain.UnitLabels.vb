Option Strict Off
Option Explicit On
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Each unit label has its own WithEvents field, so a Handles clause naming one of these fields
	''' follows whatever label the field holds. Assigning a different label to the field moves those
	''' handlers to it. The numeric suffix is only part of the name, and the order of these
	''' declarations has no effect at run time.
	''' </summary>
	Public WithEvents _lblUnit_71 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_70 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_69 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_68 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_67 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_66 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_65 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_64 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_63 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_62 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_61 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_60 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_59 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_58 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_57 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_56 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_55 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_54 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_53 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_52 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_51 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_50 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_49 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_48 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_47 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_46 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_45 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_44 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_43 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_42 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_41 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_40 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_39 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_38 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_37 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_36 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_35 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_34 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_33 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_32 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_31 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_30 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_29 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_28 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_27 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_26 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_25 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_24 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_23 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_22 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_21 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_20 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_19 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_18 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_17 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_16 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_15 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_14 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_13 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_12 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_11 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_10 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_9 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_8 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_7 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_6 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_5 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_4 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_3 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_2 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_1 As System.Windows.Forms.Label
	Public WithEvents _lblUnit_0 As System.Windows.Forms.Label
	''' <summary>
	''' LabelArray, from the VB6 compatibility library, looks up labels by an integer index set for
	''' each label, so code can reach a name label by number instead of by field. Which labels it
	''' holds, and at what index, depends on how labels are registered with it, not on these
	''' declarations.
	''' </summary>
	Public WithEvents lblName As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	''' <summary>
	''' The number in each of these field names does not by itself give the label an index in
	''' lblName; only registration with the array does.
	''' </summary>
	Public WithEvents _lblName_7 As System.Windows.Forms.Label
	Public WithEvents _lblName_6 As System.Windows.Forms.Label
	Public WithEvents _lblName_5 As System.Windows.Forms.Label
	Public WithEvents _lblName_4 As System.Windows.Forms.Label
	Public WithEvents _lblName_3 As System.Windows.Forms.Label
	Public WithEvents _lblName_2 As System.Windows.Forms.Label
	Public WithEvents _lblName_1 As System.Windows.Forms.Label
End Class
