Imports System.IO
Imports System.Xml.Serialization
Imports Xunit

Public Class DimensionTests
    <Theory>
    <InlineData(GetType(Asyl_app), "Applicant type")>
    <InlineData(GetType(Hhcomp), "Household composition")>
    <InlineData(GetType(Rskpovth), Nothing)>
    Public Sub RoundTripsThroughXmlSerializer(type As Type, label As String)
        ' Late binding on Object means each type in the InlineData rows must expose label and
        ' category members.
        Dim dimension = Activator.CreateInstance(type)
        dimension.label = label
        dimension.category = New CategoryCommon()
        Dim serializer As New XmlSerializer(type)
        Dim writer As New StringWriter()
        serializer.Serialize(writer, dimension)
        Dim back = serializer.Deserialize(New StringReader(writer.ToString()))
        ' The Nothing row checks that an unset label deserializes back to Nothing, not an empty
        ' string.
        Assert.Equal(label, CStr(back.label))
        Assert.NotNull(back.category)
    End Sub
End Class
