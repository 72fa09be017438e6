' Stand-in for the maker's framework: the window controls (Melralin.Solutions.swWindowControls).
Imports Melralin.Solutions.globals

Namespace Melralin.Solutions.swWindowControls

    Public Class swCheckBox
        Inherits CheckBox
        Public Enum CheckedColors As Short
            Blue = 1
        End Enum
        Public Enum CheckedColor As Short
            Undefined = 0
        End Enum
        Public Property ZCheckedColor As Short
        Public Property ZSaveValue As String
        Public Property ZDatabaseValue As String
        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Long
    End Class

    Public Class swRadioButton
        Inherits RadioButton
        Public Enum CheckedColor As Short
            Undefined = 0
        End Enum
        Public Property ZCheckedColor As Short
        Public Property ZSaveValue As String
        Public Property ZDatabaseValue As String
        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Long
        Public Property ZFamily As Long
        Public Property bInitialized As Boolean
    End Class

    Public Class swTextBox
        Inherits TextBox
        Public Enum ValidationModes As Short
            [Default] = 0
            None
            Off
            NoValidation
            ForSave
        End Enum
        Public Enum RegularExpressionModes As Short
            [Default] = 0
            None
            Off
            NoPattern
            NoCheck
        End Enum
        Public Property EnableSpellChecking As Boolean
        Public Property Z_Val_FieldReference As Object
        Public Property Z_Val_MaskEdit As String
        Public Property Z_Val_RegExPattern As RegularExpressionModes
        Public Property Z_Val_Required As Boolean
        Public Property Z_Val_ShowErrorIcon As Boolean
        Public Property Z_Val_ValidText As String
        Public Property Z_Val_ValidationMode As ValidationModes
        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Long
        Public Property ZDataType As String
        Public Property ZNotesMiscKey As Boolean
        Public Property ZScreenPartId As Long
    End Class

    Public Class swComboBox
        Inherits ComboBox
        Public Property ZComboBoxId As Long
        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Long
        Public Property ZDataType As String

        Public Sub LoadComboBox()
            Items.Clear()
            Using dr = NewCommand("select item_text from combo_box_items where combo_box_id = @p0 order by sequence_no", CInt(ZComboBoxId)).ExecuteReader()
                While dr.Read()
                    Items.Add(sNullToEmpty(dr(0)))
                End While
            End Using
        End Sub
    End Class

    Public Class swDateTimePicker
        Inherits DateTimePicker
        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Long
        Public Property bInitializing As Boolean
        Public Property bStayFalse As Boolean

        Public Shadows Property Value As Date
            Get
                Return MyBase.Value
            End Get
            Set(ByVal newValue As Date)
                MyBase.Value = newValue
                If Not bInitializing AndAlso Not bStayFalse Then Checked = True
            End Set
        End Property
    End Class

    Public Class swPanel
        Inherits Panel
        Public Enum PanelType
            Standard = 0
            MutualExclusion = 1
        End Enum
        Public Enum PanelTypes
            Radio = 1
        End Enum
        Public Property ZPanelType As Integer
        Public Property ZColumnName As String
    End Class

    Public Class swLabel
        Inherits Label
        Public Property ZControlId As Long
    End Class

    Public Class swTabControl
        Inherits TabControl

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class swButton
        Inherits Button
        Public Property ZControlId As Long
    End Class

    Public Class swButtonGeneric
        Inherits Button
        Public Property ZControlId As Long
    End Class

    Public Class swButtonSave
        Inherits Button
    End Class

    Public Class swListView
        Inherits ListView
        Public Property ZAllowDelete As Boolean

        Public Sub AddRow(ByVal item As ListViewItem)
            Items.Add(item)
        End Sub
    End Class

End Namespace
