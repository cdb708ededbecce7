' Stand-in for DevExpress XtraRichEdit (not served by any registry here): only the members this library calls, built on System.Windows.Forms.

Namespace DevExpress.XtraRichEdit

    Public Enum RichEditViewType
        Simple
        Draft
        PrintLayout
    End Enum

    Public Enum DocumentLayoutUnit
        Document
        Pixel
    End Enum

    Public Enum RichEditRulerVisibility
        Auto
        Visible
        Hidden
    End Enum

    ''' <summary>A rich text box; RtfText is its RTF content. It has no rulers or page views, so their settings are only kept.</summary>
    Public Class RichEditControl
        Inherits RichTextBox

        Public Property RtfText As String
            Get
                Return Rtf
            End Get
            Set(value As String)
                Rtf = value
            End Set
        End Property

        Public Property ActiveViewType As RichEditViewType = RichEditViewType.PrintLayout
        Public Property LayoutUnit As DocumentLayoutUnit = DocumentLayoutUnit.Document
        Public ReadOnly Property Options As New RichEditControlOptions
        Public ReadOnly Property Views As New RichEditViews
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Property HorizontalRuler As New RulerOptions
        Public ReadOnly Property VerticalRuler As New RulerOptions
    End Class

    Public Class RulerOptions
        Public Property Visibility As RichEditRulerVisibility
    End Class

    Public Class RichEditViews
        Public ReadOnly Property PrintLayoutView As New PrintLayoutView
    End Class

    Public Class PrintLayoutView
        Public Property AllowDisplayLineNumbers As Boolean
    End Class

End Namespace
