' Stands in for AxBARCODEWIZLib.AxBarCodeWiz, the ActiveX barcode control's wrapper (AxInterop.BARCODEWIZLib):
' only what the program calls, Barcode and SaveAs. It draws simple bars (not a real symbology) with the
' value written under them, on screen and in the bitmap that SaveAs writes.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms

Namespace AxBARCODEWIZLib

    Public Class AxBarCodeWiz
        Inherits Control

        Private barcodeValue As String = ""

        Public Property Barcode As String
            Get
                Return barcodeValue
            End Get
            Set(value As String)
                barcodeValue = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(240, 80)
            End Get
        End Property

        ' Writes the control's picture, at its size, as a .bmp file. A Windows path (the program saves to its
        ' folder & "\agreementCode.bmp" and loads it back into a PictureBox) is also written where MONO_IOMAP
        ' maps it: Mono looks for a picture file through that mapping but GDI+ opens the path as given, so
        ' loading it back needs both.
        Public Sub SaveAs(fileName As String)
            Using picture As New Bitmap(Width, Height)
                Using g As Graphics = Graphics.FromImage(picture)
                    Draw(g)
                End Using
                picture.Save(fileName, ImageFormat.Bmp)
                If fileName.Contains("\") AndAlso IO.Path.DirectorySeparatorChar <> "\"c Then
                    Using file As New IO.FileStream(fileName, IO.FileMode.Create)
                        picture.Save(file, ImageFormat.Bmp)
                    End Using
                End If
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics)
        End Sub

        ' Each character gives a start bar and eight bars, wide for a 1 bit of its code and narrow for a 0;
        ' the bars are squeezed to the control's width where they would not fit.
        Private Sub Draw(g As Graphics)
            g.Clear(Color.White)
            Dim barHeight As Integer = Math.Max(1, Height - Font.Height - 8)
            Dim bars As New List(Of RectangleF)
            Dim x As Single = 0
            For Each c As Char In barcodeValue
                bars.Add(New RectangleF(x, 4, 2, barHeight))
                x += 4
                For bit = 7 To 0 Step -1
                    Dim barWidth As Single = If((AscW(c) >> bit And 1) = 1, 2, 1)
                    bars.Add(New RectangleF(x, 4, barWidth, barHeight))
                    x += barWidth + 1
                Next
                x += 2
            Next
            Dim scale As Single = If(x > Width - 8, (Width - 8) / x, 1)
            Dim left As Single = (Width - x * scale) / 2
            For Each bar As RectangleF In bars
                g.FillRectangle(Brushes.Black, left + bar.X * scale, bar.Y, Math.Max(1, bar.Width * scale), bar.Height)
            Next
            Using centred As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(barcodeValue, Font, Brushes.Black, New RectangleF(0, 6 + barHeight, Width, Font.Height + 2), centred)
            End Using
        End Sub
    End Class

End Namespace
