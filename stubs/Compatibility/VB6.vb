' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not to be had here: only the members that the program calls, doing the real work.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>The same font with Bold set or cleared.</summary>
        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            Dim Style As FontStyle = CurrentFont.Style
            If Bold Then Style = Style Or FontStyle.Bold Else Style = Style And Not FontStyle.Bold
            Return New Font(CurrentFont, Style)
        End Function
    End Module

    ''' <summary>A string held at a fixed length: padded with spaces or cut.</summary>
    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal MaxChars As Integer)
            Length = MaxChars
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return Text
            End Get
            Set(ByVal NewValue As String)
                If NewValue Is Nothing Then NewValue = ""
                Text = If(NewValue.Length >= Length, NewValue.Substring(0, Length), NewValue.PadRight(Length))
            End Set
        End Property
    End Class

    ''' <summary>A control array of text boxes: the designer sets each box at its index.</summary>
    Public Class TextBoxArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly Boxes As New Dictionary(Of Short, TextBox)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal Box As TextBox, ByVal Index As Short)
            Boxes(Index) = Box
        End Sub

        ''' <summary>The index the box was set at.</summary>
        Public Function GetIndex(ByVal Box As TextBox) As Short
            For Each Pair As KeyValuePair(Of Short, TextBox) In Boxes
                If Pair.Value Is Box Then Return Pair.Key
            Next
            Return -1
        End Function

        Default Public ReadOnly Property Item(ByVal Index As Short) As TextBox
            Get
                Return Boxes(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
