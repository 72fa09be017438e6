' Stand-in for the maker's framework: the base form (Melralin.Solutions.swfrmBase.swfrmBase).
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmBase
    Public Class swfrmBase
        Inherits Form

        Protected myDataset As New DataSet
        Public Property ZScreenId As Integer
        Public Property ZTableName As String
        Public Property bNew As Boolean
        Private _colorChecked As Boolean
        Private ReadOnly _plainColors As New Dictionary(Of Control, Color)

        Public Sub New()
            Font = New Font("Microsoft Sans Serif", 10.0!)
        End Sub

        Public Overridable Function LoadComplete(ByVal bNew As Boolean) As Boolean
            Return True
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            For Each c As Control In _plainColors.Keys
                PaintChecked(c, EventArgs.Empty)
            Next
            LoadComplete(bNew)
        End Sub

        ' Checked check boxes and radio buttons take gCheckedColor1/2/3 by their ZCheckedColor (0 counts as 1).
        Public Property ColorCheckedControls As Boolean
            Get
                Return _colorChecked
            End Get
            Set(ByVal value As Boolean)
                _colorChecked = value
                If Not value Then Return
                For Each c As Control In AllControls(Me)
                    If (TypeOf c Is swCheckBox OrElse TypeOf c Is swRadioButton) AndAlso Not _plainColors.ContainsKey(c) Then
                        _plainColors(c) = c.BackColor
                        If TypeOf c Is CheckBox Then
                            AddHandler CType(c, CheckBox).CheckedChanged, AddressOf PaintChecked
                        Else
                            AddHandler CType(c, RadioButton).CheckedChanged, AddressOf PaintChecked
                        End If
                        PaintChecked(c, EventArgs.Empty)
                    End If
                Next
            End Set
        End Property

        Private Sub PaintChecked(ByVal sender As Object, ByVal e As EventArgs)
            If Not _colorChecked Then Return
            Dim c As Control = CType(sender, Control)
            If Not sender.Checked Then
                c.BackColor = _plainColors(c)
                Return
            End If
            Select Case CInt(sender.ZCheckedColor)
                Case 0, 1 : c.BackColor = gCheckedColor1
                Case 2 : c.BackColor = gCheckedColor2
                Case 3 : c.BackColor = gCheckedColor3
            End Select
        End Sub

        Friend Shared Function AllControls(ByVal parent As Control) As List(Of Control)
            Dim found As New List(Of Control)
            For Each c As Control In parent.Controls
                found.Add(c)
                found.AddRange(AllControls(c))
            Next
            Return found
        End Function
    End Class
End Namespace
