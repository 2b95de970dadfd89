Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml
Imports System.Xml.Serialization

' DataSet4 read back with its schema, the mode it sets, by a serializer or a formatter.
Public Class DataSet4Tests

    Private Shared Function Married() As DataSet4
        Dim ds As New DataSet4
        ' The third argument is the Hemort that both tests read back; the others only fill the
        ' row.
        ds.Ftg.AddFtgRow("Karl", "Anna", "Växjö", Nothing, 1)
        Return ds
    End Function

    <Fact>
    Public Sub ReadsXmlWithItsSchemaIntoTheTypedTable()
        Dim text As New StringWriter
        Married().WriteXml(text, XmlWriteMode.WriteSchema)
        Dim ds As New DataSet4
        ' Reading goes through IXmlSerializable, the path an XmlSerializer takes, so the schema
        ' written with the data must land in the existing typed Ftg table.
        CType(ds, IXmlSerializable).ReadXml(XmlReader.Create(New StringReader(text.ToString())))
        Assert.Equal("Växjö", ds.Ftg(0).Hemort)
    End Sub

    <Fact>
    Public Sub DeserializesWithItsSchemaIntoTheTypedTable()
        Dim stream As New MemoryStream
        Dim formatter As New BinaryFormatter
        formatter.Serialize(stream, Married())
        ' Rewinding is needed because Serialize leaves the position at the end of what it wrote.
        stream.Position = 0
        Assert.Equal("Växjö", CType(formatter.Deserialize(stream), DataSet4).Ftg(0).Hemort)
    End Sub
End Class
