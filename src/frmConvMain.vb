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
	''' <summary>
	''' This field is Public, unlike the other controls, so code outside the assembly that holds a
	''' reference to the form can reach it.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' This field is Shared, so it holds one value for the whole process, and every reference to
	''' the default form sees that same object.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmConvMain
	''' <summary>
	''' Shared like the default instance above, so it is one flag for the whole process, not one per
	''' form. It starts as False.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' As Private constants, these values are fixed at compile time and only code inside this class
	''' can read them.
	''' </summary>
	Private Const ExecName As String = "Conversions"
	Private Const ExecID As String = "G0A0"

	''' <summary>
	''' Upgrd starts as False each time an instance of the form is created, and stays False until
	''' code in the class sets it.
	''' </summary>
	Private Upgrd As Boolean
	''' <summary>
	''' cntr is a Short, so it ranges from -32768 to 32767 and starts at 0. With VB's default
	''' overflow checking, stepping past either end throws an OverflowException instead of wrapping
	''' around.
	''' </summary>
	Private cntr As Short
End Class
