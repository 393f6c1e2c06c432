Imports DevComponents.DotNetBar

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Office2007ColorTable = DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        MsgBox("This program is created by SampleAuthor - MPGH.net & ItsMods.com")
    End Sub

    ''' <summary>
    ''' Categories are matched by displayed text, so each string here must equal a ComboItem.Text in
    ''' the designer exactly; list order does not matter. Text that matches no case, such as the
    ''' placeholder, leaves the box unchanged.
    ''' </summary>
    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        If ComboBoxEx1.Text = "Weapons" Then
            TextBoxX1.Text = My.Settings.weapons
        End If
        If ComboBoxEx1.Text = "Actionslots" Then
            TextBoxX1.Text = My.Settings.actionslots
        End If
        If ComboBoxEx1.Text = "Cars etc." Then
            TextBoxX1.Text = My.Settings.carsetc
        End If
        If ComboBoxEx1.Text = "Unlimited ammo" Then
            TextBoxX1.Text = My.Settings.ammo
        End If
        If ComboBoxEx1.Text = "UFO mode" Then
            TextBoxX1.Text = My.Settings.ufo
        End If
        If ComboBoxEx1.Text = "God mode" Then
            TextBoxX1.Text = My.Settings.god
        End If
        If ComboBoxEx1.Text = "Unlock pro perks" Then
            TextBoxX1.Text = My.Settings.perks
        End If
        If ComboBoxEx1.Text = "Speed reload" Then
            TextBoxX1.Text = My.Settings.speed
        End If
        If ComboBoxEx1.Text = "Small codes" Then
            TextBoxX1.Text = My.Settings.small
        End If
        If ComboBoxEx1.Text = "* DVAR LIST *" Then
            TextBoxX1.Text = My.Settings.dvar
        End If
    End Sub

    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Colour and font are picked one after the other; both dialogs live on the form, so each opens
    ''' with the previous choice. A cancelled dialog changes nothing. The box gets a copy of the font,
    ''' as the font dialog may dispose its own when another is picked in it.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Dim colourChosen = ColorDialog1.ShowDialog() = DialogResult.OK
        Dim fontChosen = FontDialog1.ShowDialog() = DialogResult.OK
        If colourChosen Then TextBoxX1.ForeColor = ColorDialog1.Color
        If fontChosen Then TextBoxX1.Font = FontDialog1.Font.Clone()
    End Sub
End Class
