' Stand-in for the members of the VB6 compatibility library that the Visual Basic forms use: the
' control arrays LabelArray and RadioButtonArray, PixelsToTwipsX/Y and Format.
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Controls indexed by Short; each member's event is raised again by the array with that member
''' as sender.
''' </summary>
Public MustInherit Class ControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly members As New Dictionary(Of Short, T)

    Protected Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Default Public ReadOnly Property Item(index As Short) As T
        Get
            Return members(index)
        End Get
    End Property

    Public Sub SetIndex(control As T, index As Short)
        members(index) = control
        HookUpEvents(control)
    End Sub

    Public Function GetIndex(control As T) As Short
        Return members.First(Function(m) m.Value Is control).Key
    End Function

    Protected MustOverride Sub HookUpEvents(control As T)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class LabelArray
    Inherits ControlArray(Of Label)

    Public Event MouseDown As MouseEventHandler

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub HookUpEvents(control As Label)
        AddHandler control.MouseDown, Sub(sender, e) RaiseEvent MouseDown(sender, e)
    End Sub
End Class

Public Class RadioButtonArray
    Inherits ControlArray(Of RadioButton)

    Public Event CheckedChanged As EventHandler

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub HookUpEvents(control As RadioButton)
        AddHandler control.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

<HideModuleName()>
Public Module Support
    ' 1440 twips an inch at the screen's resolution.
    Private Function TwipsPerPixel(horizontal As Boolean) As Double
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return 1440 / If(horizontal, g.DpiX, g.DpiY)
        End Using
    End Function

    Public Function PixelsToTwipsX(x As Double) As Double
        Return x * TwipsPerPixel(True)
    End Function

    Public Function PixelsToTwipsY(y As Double) As Double
        Return y * TwipsPerPixel(False)
    End Function

    Public Function Format(expression As Object, Optional style As String = "") As String
        Return Strings.Format(expression, style)
    End Function
End Module
