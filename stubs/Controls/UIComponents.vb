' Stand-in for the UIComponents collapsible panels (XPPanelGroup, XPPanel, ItemLayoutPanel and their helper types)
' and the clsVariables enum kept beside them. GradientColor reads from text such as "White, LightSteelBlue".
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization

Namespace UIComponents

    Public Enum BackgroundStyle
        None
        Flat
        Gradient
        Glass
    End Enum

    Public Enum CornerType
        XPTopOnly
        RoundTop
        TopLeftAndTopRight
        Bottom
    End Enum

    Public Class clsVariables
        Public Enum enumComplaintsCallOrigin
            po_Complaints = 1
            po_Encounters = 2
        End Enum
    End Class

    <TypeConverter(GetType(GradientColorConverter))>
    Public Class GradientColor
        Public Property Start As Color
        Public Property [End] As Color
    End Class

    Public Class GradientColorConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If TypeOf value Is String Then
                Dim parts() As String = CStr(value).Split(","c)
                Dim g As New GradientColor
                g.Start = ColorTranslator.FromHtml(parts(0).Trim())
                g.End = ColorTranslator.FromHtml(parts(1).Trim())
                Return g
            End If
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Public Class ImageSet
        Inherits Component

        Public Property Size As Size
        Public Property TransparentColor As Color
    End Class

    Public Class ImageItems
        Public Property ImageSet As ImageSet
    End Class

    Public Class PanelColors
        Public Property Foreground As Color
    End Class

    Public Class ItemLayoutPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelGradient As New GradientColor
        Public Property BackgroundStyle As BackgroundStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XPPanel
        Inherits Panel

        Private Const HeaderHeight As Integer = 35
        Private ReadOnly _expandedHeight As Integer
        Private _collapsed As Boolean
        Private _caption As String = ""

        Public Sub New(expandedHeight As Integer)
            _expandedHeight = expandedHeight
            Height = expandedHeight
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property AnimationRate As Integer
        Public Property CaptionCornerType As CornerType
        Public ReadOnly Property CaptionGradient As New GradientColor
        Public Property CaptionGradientMode As LinearGradientMode
        Public Property CaptionUnderline As Color
        Public Property HorzAlignment As StringAlignment
        Public Property VertAlignment As StringAlignment
        Public ReadOnly Property ImageItems As New ImageItems
        Public ReadOnly Property PanelGradient As New GradientColor
        Public Property PanelGradientMode As LinearGradientMode
        Public ReadOnly Property TextColors As New PanelColors
        Public ReadOnly Property TextHighlightColors As New PanelColors

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(2, HeaderHeight, Math.Max(0, Width - 4), Math.Max(0, Height - HeaderHeight - 5))
            End Get
        End Property

        Public Sub TogglePanelState()
            _collapsed = Not _collapsed
            Height = If(_collapsed, HeaderHeight, _expandedHeight)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Width > 0 Then
                Dim header As New Rectangle(0, 0, Width, HeaderHeight)
                Using b As New LinearGradientBrush(header, CaptionGradient.Start, CaptionGradient.End, CaptionGradientMode)
                    e.Graphics.FillRectangle(b, header)
                End Using
                Using b As New SolidBrush(PanelGradient.Start)
                    e.Graphics.FillRectangle(b, 0, HeaderHeight, Width, Height - HeaderHeight)
                End Using
                Using f As New StringFormat(StringFormatFlags.NoWrap), b As New SolidBrush(If(TextColors.Foreground.IsEmpty, ForeColor, TextColors.Foreground))
                    f.Alignment = HorzAlignment
                    f.LineAlignment = VertAlignment
                    f.Trimming = StringTrimming.EllipsisCharacter
                    e.Graphics.DrawString(_caption, Font, b, New RectangleF(6, 0, Width - 12, HeaderHeight), f)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            If e.Y < HeaderHeight Then TogglePanelState()
            MyBase.OnMouseClick(e)
        End Sub
    End Class

    Public Class XPPanelGroup
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelGradient As New GradientColor

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            Dim y As Integer = AutoScrollPosition.Y + 8
            For i As Integer = Controls.Count - 1 To 0 Step -1
                Dim c As Control = Controls(i)
                If c.Visible Then
                    If c.Top <> y Then c.Top = y
                    y += c.Height + 8
                End If
            Next
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then PerformLayout()
        End Sub
    End Class

End Namespace
