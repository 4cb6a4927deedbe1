' Holds the declaration part of a partial DevExpress user control: three integer constants, an age
' range, a quote identifier, and references to a main form and a debug control.
Imports DraraLio.CustomMyClasses
Imports System.Delegate
Imports MyMapiClassLibrary
Imports DevExpress.XtraEditors.DXErrorProvider


Partial Public Class Quote_Inputs_Universal : Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


#Region " Dim and Declarations "


    Const Client As Integer = 0
    Const Spouse As Integer = 1
    Const Census As Integer = 2

    Dim qid As System.Guid

    ''' <summary>
    ''' Maxage and Minage give an age span of 18 to 79.
    ''' </summary>
    Const Maxage As Integer = 79
    Const Minage As Integer = 18

    ''' <summary>
    ''' Dim at class level makes this a private field, Nothing until assigned.
    ''' </summary>
    Dim MainformRef As Mainform

    'Form fields/controls
    Private DebugInputOutput As Quote_Debug_Input_Output

#End Region

End Class
