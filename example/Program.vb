Imports System.Xml.Serialization

Module Program
    Sub Main(args As String())
        Dim dimensions() As Object = {New Asyl_app(), New Hhcomp(), New Rskpovth()}
        For i = 0 To dimensions.Length - 1
            ' Arguments map to dimensions by position; surplus arguments are ignored and unmatched
            ' dimensions keep their existing label.
            If i < args.Length Then dimensions(i).label = args(i)
            dimensions(i).category = New CategoryCommon()
            ' Uses each element's runtime type, since the array is typed Object.
            Dim serializer As New XmlSerializer(dimensions(i).GetType())
            serializer.Serialize(Console.Out, dimensions(i))
            Console.WriteLine()
        Next
    End Sub
End Module
