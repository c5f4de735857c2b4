' Wraps one XmlElement of a configuration file and navigates it with XPath. The constructors load
' a file and pick the root element, "configuration" unless another name is given. GetSection and
' GetSections wrap matching child elements in new instances, and the Get methods read the wrapped
' element's attribute, text or name. If the root is absent, the wrapped element is Nothing and
' later calls throw.
Imports System.Xml

Public Class ConfigXML
    Private xElmntRoot As XmlElement

    Public Sub New(ByVal xmlFilePath As String)
        Dim xDocument As New XmlDocument()
        Dim xNodeRoot As XmlNode

        xDocument.Load(xmlFilePath)
        xNodeRoot = xDocument.SelectSingleNode("configuration")
        ' SelectSingleNode returns Nothing when the document root has another name.
        xElmntRoot = xNodeRoot
    End Sub
    Public Sub New(ByRef element As XmlElement)
        xElmntRoot = element
    End Sub

    Public Sub New(ByVal xmlFilePath As String, ByVal rootElementName As String)
        Dim xDocument As New XmlDocument()
        Dim xNodeRoot As XmlNode
        xDocument.Load(xmlFilePath)
        xNodeRoot = xDocument.SelectSingleNode(rootElementName)
        xElmntRoot = xNodeRoot
    End Sub

    Public Function GetSection(ByVal sectionName As String) As ConfigXML
        Dim oNode As XmlNode = xElmntRoot.SelectSingleNode(sectionName)
        If TypeOf oNode Is XmlElement Then
            Return New ConfigXML(oNode)
        Else
            Return Nothing
        End If
    End Function

    Public Function GetSections(ByVal sectionName As String) As ArrayList
        Dim oAl As New ArrayList
        Dim oNodeList As XmlNodeList = xElmntRoot.SelectNodes(sectionName)
        For Each oNode As XmlNode In oNodeList
            ' Non-element nodes are skipped, and no match gives an empty list rather than Nothing.
            If TypeOf oNode Is XmlElement Then _
            oAl.Add(New ConfigXML(oNode))
        Next
        Return oAl
    End Function

    Public Function GetAttributeValue(ByVal attributeName As String) As String
        ' GetAttribute returns an empty string when the attribute is missing.
        Return xElmntRoot.GetAttribute(attributeName)
    End Function

    Public Function GetValue() As String
        ' InnerText joins the text of all descendants.
        Return xElmntRoot.InnerText
    End Function

    Public Function GetName() As String
        Return xElmntRoot.Name
    End Function
End Class
