''' <summary>
''' Lets the user export the chart on this form as an image file. The load handler does nothing. The
''' save button opens a save dialog, maps the chosen file name's ending to a chart image format and
''' has Chart1 write the image there, showing any exception in a message box.
''' </summary>
Public Class frmChart

    Private Sub frmChart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub cmdSavePic_Click(sender As System.Object, e As System.EventArgs) Handles cmdSavePic.Click
        'Saves the chart profile picture. The picture can be saved in
        '*.bmp, *.jpg, *.emf, *.png, *.gif or *.tif image formats.

        Try

            Dim f As New SaveFileDialog()
            f.Filter = "Bitmap (*.bmp)|*.bmp|JPEG (*.jpg)|*.jpg|EMF (*.emf)|*.emf|PNG (*.png)|*.png|GIF (*.gif)|*.gif|TIFF (*.tif)|*.tif"
            ' FilterIndex is one-based, so 2 preselects the JPEG entry of the filter list.
            f.FilterIndex = 2
            f.RestoreDirectory = True

            'Displays a standard save file dialog box to save the file.
            If f.ShowDialog() = DialogResult.OK Then

                ' Bitmap is the fallback: a name whose ending matches none of the checks below
                ' keeps this format.
                Dim type As System.Windows.Forms.DataVisualization.Charting.ChartImageFormat = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Bmp

                ' EndsWith here is case-sensitive and checks only the last three letters, so
                ' "chart.JPG" or "chart.jpeg" stays Bitmap while "chart.png" picks Png.
                If f.FileName.EndsWith("bmp") Then
                    type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Bmp
                Else
                    If f.FileName.EndsWith("jpg") Then
                        type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Jpeg
                    Else
                        If f.FileName.EndsWith("emf") Then
                            type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Emf
                        Else
                            If f.FileName.EndsWith("gif") Then
                                type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Gif
                            Else
                                If f.FileName.EndsWith("png") Then
                                    type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Png
                                Else
                                    If f.FileName.EndsWith("tif") Then
                                        type = Windows.Forms.DataVisualization.Charting.ChartImageFormat.Tiff
                                    Else
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                Chart1.SaveImage(f.FileName, type)


            End If


        Catch ex As Exception

            ' Failures from the dialog or the save, such as an unwritable path, are shown to the
            ' user rather than passed up.
            MsgBox(ex.Message.ToString)
        End Try


    End Sub


End Class
