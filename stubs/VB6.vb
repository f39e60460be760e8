' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which no
' package registry serves: only the members that the program calls, written from its callers.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A VB6 control array of labels: each label is registered under its index by SetIndex and
    ''' read back as AffRecap(i).
    ''' </summary>
    Public Class LabelArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly labels As New Dictionary(Of Short, Label)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            labels(Index) = o
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Label
            Get
                Return labels(Index)
            End Get
        End Property

        ' The designer brackets its SetIndex calls with these; an index needs nothing more.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Module Support
        ''' <summary>
        ''' VB6 Format: like Strings.Format, but a numeric string is formatted as the number it holds,
        ''' so Format(" 7", "00") gives "07".
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is String AndAlso IsNumeric(Expression) Then Expression = CDbl(Expression)
            Return Strings.Format(Expression, Style)
        End Function
    End Module

End Namespace
