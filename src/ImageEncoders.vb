' Builds a shared table mapping each installed GDI+ image encoder's MIME type to its codec, filled
' once in the static constructor before any lookup.
Imports System.Drawing.Imaging
Imports System.Collections.Specialized

Public Class ImageEncoders
    Public Shared EncoderList As HybridDictionary

    Shared Sub New()
        EncoderList = New HybridDictionary()
        Dim encoders() As ImageCodecInfo = ImageCodecInfo.GetImageEncoders()
        For i As Integer = 0 To encoders.GetUpperBound(0)
            EncoderList.Add(encoders(i).MimeType, encoders(i))
        Next i
    End Sub

    Public Shared Function GetEncoder(ByVal mimeType As String) As ImageCodecInfo
        ' Returns Nothing for an unregistered MIME type, since the dictionary's indexer yields
        ' Nothing for missing keys.
        Return CType(EncoderList(mimeType), ImageCodecInfo)
    End Function
End Class
