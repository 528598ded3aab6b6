' Stand-in for MetroFramework (MetroModernUI), which the package registry here does not serve.
' Each control is its plain Windows Forms twin with only the members Form1 sets; the Metro
' styles are kept as values and not drawn.
Namespace MetroFramework

    Public Enum MetroColorStyle
        Lime
    End Enum

    Public Enum MetroThemeStyle
        Light
        Dark
    End Enum

    Public Enum MetroComboBoxSize
        Small
    End Enum

    Public Enum MetroTextBoxWeight
        Bold
    End Enum

    Public Enum MetroLabelSize
        Small
        Tall
    End Enum

    Public Class MetroMessageBox
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' The standard Windows message box is shown here with the same arguments, where
            ' MetroFramework draws its own Metro-styled box over the owner form.
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace MetroFramework.Forms

    Public Class MetroForm
        Inherits Form
        ''' <summary>
        ''' Only stored in this stub; in MetroFramework it decides whether the user can resize the
        ''' form by dragging its edges.
        ''' </summary>
        Public Property Resizable As Boolean
        Public Property Style As MetroColorStyle
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroTabControl
        Inherits TabControl
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTabPage
        Inherits TabPage
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
    End Class

    Public Class MetroLabel
        Inherits Label
        Public Property FontSize As MetroLabelSize
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseStyleColors As Boolean
    End Class

    Public Class MetroButton
        Inherits Button
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTile
        Inherits Button
        Public Property ActiveControl As Control
        Public Property UseCustomBackColor As Boolean
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property FontSize As MetroComboBoxSize
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
        Public Property UseStyleColors As Boolean
    End Class

    Public Class MetroToggle
        Inherits CheckBox
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTextBox
        Inherits TextBox
        Public Property FontWeight As MetroTextBoxWeight
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

End Namespace
