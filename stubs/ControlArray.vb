' Stand-in for the VB6 compatibility library's control arrays (not in Mono): the members the
' upgraded form calls, written from its callers.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A VB6 control array: controls of one kind, each registered with a Short index.
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_Controls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return m_Controls(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal Ctl As T, ByVal Index As Short)
            m_Controls(Index) = Ctl
            HookUpControl(Ctl)
        End Sub

        Public Function GetIndex(ByVal Ctl As T) As Short
            For Each Entry As KeyValuePair(Of Short, T) In m_Controls
                If Entry.Value Is Ctl Then Return Entry.Key
            Next
            Throw New ArgumentException("The control is not in this control array.")
        End Function

        ''' <summary>Lets an array pass a member control's events on as its own.</summary>
        Protected Overridable Sub HookUpControl(ByVal Ctl As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)

        ''' <summary>Raised for every member TextBox, with that TextBox as sender.</summary>
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal Ctl As TextBox)
            AddHandler Ctl.KeyPress, AddressOf MemberKeyPress
        End Sub

        Private Sub MemberKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
    End Class

End Namespace
