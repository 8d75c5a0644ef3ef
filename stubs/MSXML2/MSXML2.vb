' Stand-in for MSXML2 (Microsoft XML Core Services), the outside XML parser that RenneRio's
' Vision.vGetPatient uses to read the patient XML that Vision hands back. Only the members that
' code calls are here, over System.Xml.
Option Strict On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Xml

Namespace MSXML2

    ''' <summary>
    ''' An XML document. loadXML parses a string at once (async is kept but loading is always
    ''' synchronous); on failure parseError.reason tells why and documentElement is Nothing.
    ''' Whitespace between elements is kept as text nodes.
    ''' </summary>
    Public Class DOMDocument
        Private _document As XmlDocument
        Private _parseError As New IXMLDOMParseError("")

        ''' <summary>Whether external entities and DTDs may be fetched while parsing.</summary>
        Public Property resolveExternals As Boolean = False
        ''' <summary>Whether the document is validated against its DTD while parsing.</summary>
        Public Property validateOnParse As Boolean = False
        ''' <summary>Kept only: loadXML always finishes before it returns.</summary>
        Public Property [async] As Boolean = False

        Public Function loadXML(ByVal bstrXML As String) As Boolean
            _document = Nothing
            Dim resolver As XmlResolver = If(resolveExternals, New XmlUrlResolver(), Nothing)
            Dim settings As New XmlReaderSettings()
            settings.IgnoreWhitespace = False
            settings.XmlResolver = resolver
            settings.DtdProcessing = DtdProcessing.Parse
            If validateOnParse Then settings.ValidationType = ValidationType.DTD
            Try
                Dim doc As New XmlDocument()
                doc.PreserveWhitespace = True
                doc.XmlResolver = resolver
                Using reader As XmlReader = XmlReader.Create(New StringReader(If(bstrXML, "")), settings)
                    doc.Load(reader)
                End Using
                _document = doc
                _parseError = New IXMLDOMParseError("")
                Return True
            Catch ex As Exception When TypeOf ex Is XmlException OrElse TypeOf ex Is Schema.XmlSchemaException
                _parseError = New IXMLDOMParseError(ex.Message)
                Return False
            End Try
        End Function

        Public ReadOnly Property parseError As IXMLDOMParseError
            Get
                Return _parseError
            End Get
        End Property

        Public ReadOnly Property documentElement As IXMLDOMElement
            Get
                If _document Is Nothing OrElse _document.DocumentElement Is Nothing Then Return Nothing
                Return New IXMLDOMElement(_document.DocumentElement)
            End Get
        End Property
    End Class

    ''' <summary>Why the last load failed; reason is "" when it did not.</summary>
    Public Class IXMLDOMParseError
        Private ReadOnly _reason As String

        Friend Sub New(ByVal reason As String)
            _reason = reason
        End Sub

        Public ReadOnly Property reason As String
            Get
                Return _reason
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A node of the document. The caller walks every child through this one type and tells
    ''' elements from the rest by nodeType, so it wraps any node: element, text, comment ...
    ''' </summary>
    Public Class IXMLDOMElement
        Private ReadOnly _node As XmlNode

        Friend Sub New(ByVal node As XmlNode)
            _node = node
        End Sub

        ''' <summary>The child nodes in order, text and whitespace included.</summary>
        Public ReadOnly Property childNodes As IXMLDOMNodeList
            Get
                Return New IXMLDOMNodeList(_node.ChildNodes)
            End Get
        End Property

        ''' <summary>DOM node type: 1 element, 3 text (whitespace too), 4 CDATA, 7 processing
        ''' instruction, 8 comment.</summary>
        Public ReadOnly Property nodeType As Integer
            Get
                Select Case _node.NodeType
                    Case XmlNodeType.Whitespace, XmlNodeType.SignificantWhitespace
                        Return XmlNodeType.Text
                    Case Else
                        Return _node.NodeType
                End Select
            End Get
        End Property

        ''' <summary>The element's tag name; "#text" for text and whitespace, "#comment" ...</summary>
        Public ReadOnly Property nodeName As String
            Get
                If nodeType = XmlNodeType.Text Then Return "#text"
                Return _node.Name
            End Get
        End Property

        ''' <summary>The node's value: the text it holds (no data types are declared).</summary>
        Public ReadOnly Property nodeTypedValue As Object
            Get
                Return _node.InnerText
            End Get
        End Property
    End Class

    ''' <summary>The children of a node, for For Each.</summary>
    Public Class IXMLDOMNodeList
        Implements IEnumerable(Of IXMLDOMElement)

        Private ReadOnly _nodes As List(Of IXMLDOMElement)

        Friend Sub New(ByVal nodes As XmlNodeList)
            _nodes = New List(Of IXMLDOMElement)
            For Each node As XmlNode In nodes
                _nodes.Add(New IXMLDOMElement(node))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of IXMLDOMElement) Implements IEnumerable(Of IXMLDOMElement).GetEnumerator
            Return _nodes.GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _nodes.GetEnumerator()
        End Function
    End Class

End Namespace
