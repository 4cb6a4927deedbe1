' Stand-in for the DevExpress WinForms suite, which can't be had here: DevExpress.XtraEditors.Controls
' (editor enums, editor buttons, combo box items, event args).

Imports System.ComponentModel

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Style3D
        UltraFlat
        HotFlat
        Office2003
    End Enum

    ''' <summary>
    ''' Only two kinds exist in this stub; the DevExpress enum has many more, such as Close, OK and
    ''' Plus.
    ''' </summary>
    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        Style14
        Style16
        UserDefined
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        ''' <summary>
        ''' This is a Friend field here, so code outside the stub can't read it, whereas DevExpress
        ''' exposes EditorButton.Kind as a public property.
        ''' </summary>
        Friend ReadOnly Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Friend ReadOnly List As New List(Of EditorButton)

        Public Sub AddRange(ByVal buttons As EditorButton())
            List.AddRange(buttons)
        End Sub
    End Class

    ' The items of a ComboBoxEdit: its ComboBox's own item list.
    Public Class ComboBoxItemCollection
        Private ReadOnly box As ComboBox

        Friend Sub New(ByVal box As ComboBox)
            Me.box = box
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return box.Items.Count
            End Get
        End Property

        Public Sub Add(ByVal item As Object)
            box.Items.Add(item)
        End Sub

        Public Sub AddRange(ByVal items As Object())
            box.Items.AddRange(items)
        End Sub

        Public Sub Clear()
            box.Items.Clear()
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public ReadOnly Property Button As EditorButton

        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Class ChangingEventArgs
        Inherits CancelEventArgs

        Public ReadOnly Property OldValue As Object
        Public ReadOnly Property NewValue As Object

        Public Sub New(ByVal oldValue As Object, ByVal newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

End Namespace
