Public Class clsBasic

    'Anzahl der zuletzt erzeugten Thumbnails ...
    Public Shared nThumbs As Integer

End Class
