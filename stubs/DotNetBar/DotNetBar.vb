' Stand-in for DevComponents DotNetBar, which no registry here serves: only the members that Mod Helper's
' form uses, built on the plain Windows Forms controls.

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        Office2010
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    ''' <summary>A form coloured by its Office 2007 colour scheme.</summary>
    Public Class Office2007Form
        Inherits Form

        Private _office2007ColorTable As Rendering.eOffice2007ColorScheme

        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
            Get
                Return _office2007ColorTable
            End Get
            Set(value As Rendering.eOffice2007ColorScheme)
                _office2007ColorTable = value
                If value = Rendering.eOffice2007ColorScheme.Blue Then BackColor = Color.FromArgb(194, 217, 247)
            End Set
        End Property
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>The look of a control's border.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Enum eOffice2007ColorScheme
        Blue
    End Enum

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
    End Class

    ''' <summary>A combo box that draws its items' display text itself, as its owner-drawn mode needs.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace

Namespace DevComponents.Editors

    ''' <summary>An item of a ComboBoxEx, shown by its Text.</summary>
    Public Class ComboItem
        Public Property Text As String = ""
    End Class

End Namespace
