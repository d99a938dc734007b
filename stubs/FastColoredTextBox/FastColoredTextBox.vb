' Stand-in for the FastColoredTextBox control (FastColoredTextBoxNS), which no package registry
' here serves: a plain multiline, scrolling text box that shows its Text and honours ReadOnly.
' It colours no syntax; the designer's other properties are kept as plain values.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace FastColoredTextBoxNS

    Public Enum Language
        VB
    End Enum

    ''' <summary>The colours of the control's service marks, read from the form's resources.</summary>
    <Serializable>
    Public Class ServiceColors
    End Class

    Public Class FastColoredTextBox
        Inherits TextBox
        Implements ISupportInitialize

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Both
            WordWrap = False
        End Sub

        Public Property Language As Language
        Public Property ServiceColors As ServiceColors
        Public Property AutoCompleteBracketsList As Char()
        Public Property AutoIndentCharsPatterns As String
        Public Property AutoScrollMinSize As Size
        Public Property BackBrush As Brush
        Public Property CharHeight As Integer
        Public Property CharWidth As Integer
        Public Property CommentPrefix As String
        Public Property DisabledColor As Color
        Public Property IsReplaceMode As Boolean
        Public Property LeftBracket As Char
        Public Property RightBracket As Char
        Public Property Paddings As Padding
        Public Property SelectionColor As Color
        Public Property Zoom As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
