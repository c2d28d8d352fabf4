''' <summary>
''' Checks that XML.ReadNode returns the text of the first XPath match in the file most recently
''' passed to XML.SetXmlFile, that loading malformed XML raises an XmlException, and that an XPath
''' with no match throws.
''' </summary>
Public Class XmlTests

    Private Shared Function Written(text As String) As String
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllText(file, text)
        Return file
    End Function

    <Fact>
    Public Sub ReadNodeReturnsTheTextOfTheFirstMatchInTheFileSetLast()
        Dim file = Written("<settings><server>db1</server><port>1433</port><port>1434</port></settings>")
        XML.SetXmlFile(file)
        Assert.Equal("db1", XML.ReadNode("/settings/server"))
        ' Both port nodes match "//port", so the expected 1433 shows that the first one in
        ' document order wins.
        Assert.Equal("1433", XML.ReadNode("//port"))
        IO.File.WriteAllText(file, "<settings>")
        ' The unclosed root makes loading fail. The next load then proves that a later valid file
        ' replaces the earlier one.
        Assert.ThrowsAny(Of System.Xml.XmlException)(Sub() XML.SetXmlFile(file))
        IO.File.WriteAllText(file, "<settings><server>db2</server></settings>")
        XML.SetXmlFile(file)
        Assert.Equal("db2", XML.ReadNode("/settings/server"))
    End Sub

    <Fact>
    Public Sub ReadNodeThrowsWhereNoNodeMatches()
        XML.SetXmlFile(Written("<settings><server>db1</server></settings>"))
        ' A Function lambda is used because ReadNode returns a value.
        Assert.ThrowsAny(Of Exception)(Function() XML.ReadNode("/settings/missing"))
    End Sub
End Class
