' Stand-in for the signature pad's capture control (an ActiveX control on Windows). There is no
' pad and no COM here: after StartSign the mouse drawn across the control makes the strokes.
' The strokes are kept as text, one stroke after another separated by ";", each a list of
' "x,y" points separated by spaces, in the control's own coordinates.

Namespace AxeSign3

    Public Class AxesCapture
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly strokes As New List(Of List(Of Point))
        Private capturing As Boolean

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ' What the designer stores for the ActiveX control; Nothing is accepted.
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub StartSign(style As ButtonStyle, options As Integer)
            capturing = True
        End Sub

        Public Sub ClearSign()
            strokes.Clear()
            Invalidate()
        End Sub

        Public Function GetSignData() As String
            Return String.Join(";", strokes.Select(Function(s) String.Join(" ", s.Select(Function(p) p.X & "," & p.Y))))
        End Function

        Public Sub OpenSign(data As String)
            strokes.Clear()
            For Each stroke In data.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                strokes.Add(stroke.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Select(
                    Function(p) New Point(CInt(p.Split(","c)(0)), CInt(p.Split(","c)(1)))).ToList())
            Next
            Invalidate()
        End Sub

        ' The strokes drawn on white, scaled from the control's size to width x height.
        Public Function GetImageBytes(width As Integer, height As Integer, type As FILETYPE, quality As Integer) As Byte()
            Using bmp As New Bitmap(width, height), g = Graphics.FromImage(bmp), stream As New MemoryStream()
                g.Clear(Color.White)
                g.ScaleTransform(CSng(width / Math.Max(ClientSize.Width, 1)), CSng(height / Math.Max(ClientSize.Height, 1)))
                DrawStrokes(g)
                bmp.Save(stream, ImageFormat.Bmp)
                Return stream.ToArray()
            End Using
        End Function

        Private Sub DrawStrokes(g As Graphics)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using pen As New Pen(Color.Black, 2)
                For Each stroke In strokes
                    If stroke.Count = 1 Then
                        g.FillRectangle(Brushes.Black, stroke(0).X, stroke(0).Y, 2, 2)
                    ElseIf stroke.Count > 1 Then
                        g.DrawLines(pen, stroke.ToArray())
                    End If
                Next
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawStrokes(e.Graphics)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If capturing AndAlso e.Button = MouseButtons.Left Then
                strokes.Add(New List(Of Point) From {e.Location})
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If capturing AndAlso e.Button = MouseButtons.Left AndAlso strokes.Count > 0 Then
                strokes(strokes.Count - 1).Add(e.Location)
                Invalidate()
            End If
        End Sub

    End Class

End Namespace
