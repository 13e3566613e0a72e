' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which
' Mono does not have and no package serves. It holds only the members that TalvoRio calls:
' control arrays kept by index that raise one event for all their members, FontChangeSize and
' TwipsToPixelsY.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Single) As Font
            Return New Font(CurrentFont.Name, Size, CurrentFont.Style)
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return Y * g.DpiY / 1440
            End Using
        End Function
    End Module

    ''' <summary>Controls kept by index; the subclasses hook the event they pass on.</summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            If Container IsNot Nothing Then Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return members(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            members(Index) = o
            HookUp(o)
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In members
                If pair.Value Is o Then Return pair.Key
            Next
            Return -1
        End Function

        ''' <summary>
        ''' Each subclass here passes on only one event of its controls (CheckedChanged,
        ''' CheckStateChanged or Click), whereas the library's control arrays also raise the other
        ''' events of the controls they hold.
        ''' </summary>
        Protected MustOverride Sub HookUp(ByVal o As T)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUp(ByVal o As RadioButton)
            AddHandler o.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits ControlArray(Of CheckBox)
        Public Event CheckStateChanged As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUp(ByVal o As CheckBox)
            AddHandler o.CheckStateChanged, Sub(sender, e) RaiseEvent CheckStateChanged(sender, e)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUp(ByVal o As Button)
            AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class
End Namespace
