' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which can't be
' had here. It holds only what this program calls: the control arrays that the upgraded designer
' code builds (LabelArray, RadioButtonArray) and VB6.Format.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Collections.Generic

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A VB6 control array: each member control is stored under its Short index.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As System.Windows.Forms.Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly mControls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal container As IContainer)
            MyBase.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            mControls(index) = control
            HookUpControl(control)
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In mControls
                If pair.Value Is control Then Return pair.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return mControls(index)
            End Get
        End Property

        Protected Overridable Sub HookUpControl(ByVal control As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of System.Windows.Forms.Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>
    ''' Raises CheckedChanged with the member RadioButton as sender.
    ''' </summary>
    Public Class RadioButtonArray
        Inherits BaseControlArray(Of System.Windows.Forms.RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUpControl(ByVal control As System.Windows.Forms.RadioButton)
            AddHandler control.CheckedChanged, AddressOf OnMemberCheckedChanged
        End Sub

        Private Sub OnMemberCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Module Support
        ''' <summary>
        ''' Formats an expression with a named or user-defined format, as VB6's Format did.
        ''' </summary>
        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function
    End Module

End Namespace
