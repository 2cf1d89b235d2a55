' Makes a JPEG thumbnail of every file in the source folder that matches the pattern and saves it
' under the same file name in the destination folder. In "Rechteck" mode the whole image is scaled
' so that its longer side equals maxLateralLength. In "Quadrat" mode a centred square is cut out
' along the shorter side and scaled to a maxLateralLength square. One encoder and one quality
' setting serve every file. clsBasic.nThumbs is reset first and then counts each thumbnail that
' was written.
Imports Thumbs.ImageEncoders
Public Class ThumbnailGenerator

    Public Shared Sub CreateThumbnailfiles(pathSourcePictures As String, searchPattern As String, pathDestinationPictures As String, maxLateralLength As Integer, FormatThumbs As String, Skalierung As Integer, Q_Faktor As Long)
        Dim myImg As Bitmap
        Dim myImgRect As Bitmap
        Dim filesOfSource As String()
        Dim pathFile As String
        Dim NewX As Integer
        Dim NewY As Integer
        Dim myEncoder As System.Drawing.Imaging.ImageCodecInfo
        Dim myEncoderParameters As System.Drawing.Imaging.EncoderParameters
        ' Jpeg image encoder (keine Transparenz möglich)
        myEncoder = GetEncoder("image/jpeg")

        ' Jpeg encoder parameters
        ' Jpeg Qualitätsfaktor setzen (höherer Wert = höhere Qualität)            
        myEncoderParameters = New System.Drawing.Imaging.EncoderParameters(1)
        ' The quality parameter is built once from Q_Faktor and reused for every save; on the GDI+
        ' JPEG scale 0 is the smallest file and 100 the best quality.
        myEncoderParameters.Param(0) = New System.Drawing.Imaging.EncoderParameter(System.Drawing.Imaging.Encoder.Quality, Q_Faktor)

        ' The counter is reset before the mode is checked, so a FormatThumbs value other than
        ' "Rechteck" or "Quadrat" leaves it at 0 and processes no files.
        clsBasic.nThumbs = 0

        Select Case FormatThumbs
            Case "Rechteck"
                'Rechteckiges Vorschaubild erzeugen, max. Kante = maxLateral. Seitenverhältniss bleibt erhalten.
                filesOfSource = System.IO.Directory.GetFiles(pathSourcePictures, searchPattern)

                ' Directory.GetFiles returns full paths, so each pathFile can be opened directly
                ' and its FileInfo.Name gives the bare name for the output.
                For Each pathFile In filesOfSource
                    ' Quellbilddateiinformationen lesen
                    Dim currentFileInfoSource = New System.IO.FileInfo(pathFile)

                    ' Quellbild laden
                    myImg = New Bitmap(pathFile)
                    ' Both handles start as Nothing so the Finally block disposes only what was
                    ' actually created; if loading the source bitmap throws, the exception escapes
                    ' before the Try and ends the loop.
                    myImgRect = Nothing
                    Dim newGraphics As Graphics = Nothing
                    Try

                        ' A square source takes the Else branch, where both sides become
                        ' maxLateralLength.
                        If myImg.Width > myImg.Height Then
                            NewX = maxLateralLength
                            ' "/" divides as Double and the result is rounded when stored in the
                            ' Integer; for example, a max of 100 on a 300x200 source gives
                            ' 100*200/300 = 66.67, so the thumbnail is 100x67.
                            NewY = maxLateralLength * myImg.Height / myImg.Width
                        Else
                            NewY = maxLateralLength
                            NewX = maxLateralLength * myImg.Width / myImg.Height
                        End If
                        ' Neues Bild anlegen
                        myImgRect = New Bitmap(NewX, NewY)

                        newGraphics = Graphics.FromImage(myImgRect)

                        Select Case Skalierung
                            Case 0
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.Bilinear
                                ' The source rectangle covers the whole image, so nothing is
                                ' cropped and only the scale changes.
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, NewX, NewY), New Rectangle(0, 0, myImg.Width, myImg.Height), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 1
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, NewX, NewY), New Rectangle(0, 0, myImg.Width, myImg.Height), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 2
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBilinear
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, NewX, NewY), New Rectangle(0, 0, myImg.Width, myImg.Height), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 3
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, NewX, NewY), New Rectangle(0, 0, myImg.Width, myImg.Height), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                        End Select

                        ' Save resize pic in destination directory
                        ' Für jpg Bilder
                        Dim FullPathDestinationFile As String = pathDestinationPictures & currentFileInfoSource.Name
                        ' The destination is plain concatenation, so pathDestinationPictures must
                        ' end with a path separator. The data is always JPEG, even when the source
                        ' extension says otherwise.
                        myImgRect.Save(FullPathDestinationFile, myEncoder, myEncoderParameters)
                    Finally
                        ' Auch nach einem Fehler freigeben, sonst bleiben Quelldatei und GDI-Handles belegt.
                        If newGraphics IsNot Nothing Then newGraphics.Dispose()
                        If myImgRect IsNot Nothing Then myImgRect.Dispose()
                        ' Disposing myImg releases the lock GDI+ holds on the source file while
                        ' the Bitmap is alive.
                        myImg.Dispose()
                    End Try

                    ' This line is only reached after a successful save, because an exception
                    ' inside the Try leaves the loop at once.
                    clsBasic.nThumbs += 1

                Next pathFile

            Case "Quadrat"
                ' Quadratisches Vorschaubild erzeugen, max. Kante = maxLateral.
                filesOfSource = System.IO.Directory.GetFiles(pathSourcePictures, searchPattern)
                Dim X As Integer
                Dim Y As Integer
                Dim W As Integer
                Dim H As Integer

                For Each pathFile In filesOfSource
                    ' Quellbilddateiinformationen lesen
                    Dim currentFileInfoSource = New System.IO.FileInfo(pathFile)
                    ' Quellbild laden
                    myImg = New Bitmap(pathFile)
                    myImgRect = Nothing
                    Dim newGraphics As Graphics = Nothing
                    Try

                        'Nur vertikale oder horizontale ?

                        If myImg.Width > myImg.Height Then
                            ' This takes the middle square of a landscape image; for example,
                            ' 4000x3000 gives X = 500 and W = H = 3000, so 500 columns are dropped
                            ' on each side. The half is rounded to an Integer, so a 1-pixel odd
                            ' difference gives 0.5, which rounds to 0.
                            X = ((myImg.Width - myImg.Height) / 2)
                            Y = 0
                            W = myImg.Height
                            H = myImg.Height
                        Else
                            X = 0
                            ' This is the portrait counterpart, which trims equally from top and
                            ' bottom; a square source gives an offset of 0 and uses the full
                            ' image.
                            Y = ((myImg.Height - myImg.Width) / 2)
                            W = myImg.Width
                            H = myImg.Width
                        End If

                        ' Neues Bild anlegen
                        myImgRect = New Bitmap(maxLateralLength, maxLateralLength)

                        newGraphics = Graphics.FromImage(myImgRect)

                        Select Case Skalierung
                            Case 0
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.Bilinear
                                ' The cropped W x H square is stretched onto the full target;
                                ' because W equals H the aspect ratio stays 1:1.
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, maxLateralLength, maxLateralLength), New Rectangle(X, Y, W, H), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 1
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, maxLateralLength, maxLateralLength), New Rectangle(X, Y, W, H), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 2
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBilinear
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, maxLateralLength, maxLateralLength), New Rectangle(X, Y, W, H), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                            Case 3
                                ' Skaliere das Bild mit Interpolierungs-Typ
                                newGraphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                                newGraphics.DrawImage(myImg, New Rectangle(0, 0, maxLateralLength, maxLateralLength), New Rectangle(X, Y, W, H), GraphicsUnit.Pixel)
                                ' Clean up
                                newGraphics.Dispose()
                        End Select

                        ' Save resize pic in destination directory
                        ' Für jpg Bilder

                        Dim FullPathDestinationFile As String = pathDestinationPictures & currentFileInfoSource.Name
                        ' As in the rectangle mode, the name is kept and the content is JPEG at
                        ' the shared quality.
                        myImgRect.Save(FullPathDestinationFile, myEncoder, myEncoderParameters)
                    Finally
                        ' Auch nach einem Fehler freigeben, sonst bleiben Quelldatei und GDI-Handles belegt.
                        If newGraphics IsNot Nothing Then newGraphics.Dispose()
                        If myImgRect IsNot Nothing Then myImgRect.Dispose()
                        myImg.Dispose()
                    End Try

                    ' Counted only after the save succeeded, the same as in the rectangle mode.
                    clsBasic.nThumbs += 1
                Next pathFile


        End Select

    End Sub

End Class
