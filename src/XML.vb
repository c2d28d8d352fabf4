' Loads one XML file into shared module state, then answers XPath queries with the first match's
' text, so SetXmlFile must run before ReadNode.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Module XML
    Dim SR As StreamReader
    Dim XR As XmlTextReader
    Dim xDoc As XmlDocument
    Dim xItems As XmlNodeList

    Public Sub SetXmlFile(ByVal F As String)
        SR = New System.IO.StreamReader(F)
        XR = New System.Xml.XmlTextReader(SR)
        ' Nulling both resolvers stops external references being fetched while parsing.
        XR.XmlResolver = Nothing
        xDoc = New XmlDocument
        xDoc.XmlResolver = Nothing
        Try
            xDoc.Load(XR)
        Finally
            XR.Close()
        End Try
    End Sub
    Public Function ReadNode(ByVal ND As String) As String
        xItems = xDoc.SelectNodes(ND)
        ' Only the first match's text is returned; with no match, Item(0) is Nothing and reading
        ' InnerText throws.
        ReadNode = xItems.Item(0).InnerText
    End Function
End Module
