' Stand-in for the maker's ImageMap control: a picture at 1:1 with clickable regions (in picture coordinates),
' each with a tooltip; RegionClick(index, tooltip) on a click inside one; TestPaint(e) after the picture is drawn.
Imports System.Collections.Generic
Imports System.Drawing.Drawing2D

Namespace Melralin.Solutions.ImageMap.Controls

    Public Class ImageMap
        Inherits Control

        Private ReadOnly _paths As New List(Of GraphicsPath)
        Private ReadOnly _keys As New List(Of String)
        Private ReadOnly _toolTip As New ToolTip
        Private _image As Image

        Public Event RegionClick(ByVal index As Integer, ByVal key As String)
        Public Event TestPaint(ByVal e As PaintEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Public Function AddPolygon(key As String, points As Point()) As Integer
            Dim p As New GraphicsPath
            p.AddPolygon(points)
            Return AddRegion(key, p)
        End Function

        Public Function AddRectangle(key As String, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer) As Integer
            Dim p As New GraphicsPath
            p.AddRectangle(New Rectangle(x1, y1, x2 - x1, y2 - y1))
            Return AddRegion(key, p)
        End Function

        Public Function AddElipse(key As String, cx As Integer, cy As Integer, r As Integer) As Integer
            Dim p As New GraphicsPath
            p.AddEllipse(cx - r, cy - r, r * 2, r * 2)
            Return AddRegion(key, p)
        End Function

        Private Function AddRegion(key As String, p As GraphicsPath) As Integer
            _paths.Add(p)
            _keys.Add(key)
            Return _paths.Count - 1
        End Function

        Private Function RegionAt(pt As Point) As Integer
            For i As Integer = 0 To _paths.Count - 1
                If _paths(i).IsVisible(pt) Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _image IsNot Nothing Then e.Graphics.DrawImage(_image, 0, 0, _image.Width, _image.Height)
            RaiseEvent TestPaint(e)
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            Dim i As Integer = RegionAt(e.Location)
            Dim text As String = If(i >= 0, _keys(i), "")
            If text <> _toolTip.GetToolTip(Me) Then _toolTip.SetToolTip(Me, text)
            MyBase.OnMouseMove(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            Dim i As Integer = RegionAt(e.Location)
            If i >= 0 Then RaiseEvent RegionClick(i, _keys(i))
            MyBase.OnMouseClick(e)
        End Sub
    End Class

End Namespace
