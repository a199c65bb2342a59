''' <summary>
''' Writes and reads a part as a caller does: an XmlSerializer given an XmlRootAttribute with the
''' part's element name and its event namespace.
''' </summary>
Friend Module XmlRoundTrip

    Function Write(Of T)(part As T, element As String, ns As String) As String
        Using w As New StringWriter()
            Serializer(Of T)(element, ns).Serialize(w, part)
            Return w.ToString()
        End Using
    End Function

    Function Read(Of T)(xml As String, element As String, ns As String) As T
        Using r As New StringReader(xml)
            Return CType(Serializer(Of T)(element, ns).Deserialize(r), T)
        End Using
    End Function

    Private Function Serializer(Of T)(element As String, ns As String) As XmlSerializer
        Return New XmlSerializer(GetType(T), New XmlRootAttribute(element) With {.Namespace = ns})
    End Function
End Module
