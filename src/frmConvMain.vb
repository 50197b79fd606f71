Option Strict Off
Option Explicit On
Partial Friend Class frmConvMain
	Inherits System.Windows.Forms.Form

	'**************************************************
	'Unit Converter
	'**************************************************

	Friend WithEvents Label2 As System.Windows.Forms.Label
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Shared, so a single frmConvMain reference is kept for the whole class, not one per form.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmConvMain
	Private Shared m_InitializingDefInstance As Boolean

	Private Const ExecName As String = "Conversions"
	Private Const ExecID As String = "G0A0"

	''' <summary>
	''' Defaults to False until set.
	''' </summary>
	Private Upgrd As Boolean
	''' <summary>
	''' Short, so the counter is limited to the range -32768 through 32767.
	''' </summary>
	Private cntr As Short
End Class
