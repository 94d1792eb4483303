' Stands in for DevExpress.XtraRichEdit.RichEditDocumentServer and the parts of its document model
' (DevExpress.XtraRichEdit.API.Native) the parts use: a document of sections with page margins,
' and paragraph styles.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraRichEdit.API.Native

    Public Class SectionMargins
        Public Property Top As Single
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
    End Class

    Public Class Section
        Private ReadOnly _margins As New SectionMargins()

        Public ReadOnly Property Margins As SectionMargins
            Get
                Return _margins
            End Get
        End Property
    End Class

    Public Class SectionCollection
        Inherits ReadOnlyCollection(Of Section)

        Friend Sub New(sections As IList(Of Section))
            MyBase.New(sections)
        End Sub
    End Class

    Public Class ParagraphStyle
    End Class

    Public Class Document
        Private ReadOnly _sections As New List(Of Section) From {New Section()}

        ''' <summary>The document's sections; a new document has one.</summary>
        Public ReadOnly Property Sections As SectionCollection
            Get
                Return New SectionCollection(_sections)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit

    Public Class RichEditDocumentServer

        Private ReadOnly _document As New API.Native.Document()

        Public ReadOnly Property Document As API.Native.Document
            Get
                Return _document
            End Get
        End Property
    End Class

End Namespace
