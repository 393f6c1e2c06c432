''' <summary>Drives Form1 as its user does. Modal dialogs are answered from a timer while they are open.</summary>
Public Class Form1Tests

    ''' <summary>Runs act, and answers each dialog that opens over form with answer once choose has picked in it.</summary>
    ''' <returns>The dialogs, in the order they opened.</returns>
    Private Shared Function AnswerDialogs(form As Form, choose As Action(Of Form), act As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of Form)
        Dim dialogs As New List(Of Form)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot form).ToList()
                        dialogs.Add(dialog)
                        choose(dialog)
                        dialog.DialogResult = answer
                    Next
                End Sub
            timer.Start()
            act()
        End Using
        Return dialogs
    End Function

    <Fact>
    Public Sub StartOpensTitledWindowInBlueScheme()
        Using form As New Mod_Helper.Form1
            Dim plain = form.BackColor
            form.Show()
            Assert.Equal("SampleAuthor - Mod Helper", form.Text)
            Assert.Equal(DevComponents.DotNetBar.Rendering.eOffice2007ColorScheme.Blue, form.Office2007ColorTable)
            Assert.NotEqual(plain, form.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub BannerClickShowsAuthorsMessage()
        Using form As New Mod_Helper.Form1
            form.Show()
            Dim message As String = Nothing
            Dim dialogs = AnswerDialogs(form,
                Sub(box) message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)),
                Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.PictureBox1, {EventArgs.Empty}))
            Assert.Single(dialogs)
            Assert.Equal("This program is created by SampleAuthor - MPGH.net & ItsMods.com", message)
        End Using
    End Sub

    <Fact>
    Public Sub TextOptionsAppliesColourAndFontChosenInItsDialogs()
        Using form As New Mod_Helper.Form1, chosen As New Font("Arial", 14, FontStyle.Bold)
            form.Show()
            Dim dialogs = AnswerDialogs(form,
                Sub(dialog)
                    If dialog.Text = "Color" Then form.ColorDialog1.Color = Color.Red Else form.FontDialog1.Font = chosen
                End Sub,
                AddressOf form.ButtonX1.PerformClick)
            Assert.Equal({"Color", "Font"}, dialogs.Select(Function(d) d.Text))
            Assert.Equal(Color.Red, form.TextBoxX1.ForeColor)
            Assert.Equal(chosen, form.TextBoxX1.Font)
            ' Another style picked in the font dialog, then cancelled: the box still has a font it can draw with.
            AnswerDialogs(form,
                Sub(dialog)
                    If dialog.Text = "Font" Then dialog.Controls.OfType(Of ListBox).First(Function(list) list.Items.Contains("Italic")).SelectedItem = "Italic"
                End Sub,
                AddressOf form.ButtonX1.PerformClick, DialogResult.Cancel)
            Assert.True(form.TextBoxX1.Font.GetHeight() > 0)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingCategoryShowsItsCodesAndNoCategoryKeepsThem()
        Using form As New Mod_Helper.Form1
            form.Show()
            Dim list = form.ComboBoxEx1
            list.SelectedIndex = list.FindStringExact("God mode")
            Assert.Equal(Mod_Helper.My.Settings.god, form.TextBoxX1.Text)
            list.SelectedIndex = list.FindStringExact("* DVAR LIST *")
            Assert.Equal(Mod_Helper.My.Settings.dvar, form.TextBoxX1.Text)
            list.SelectedIndex = -1 ' the list's text is then no category
            Assert.Equal(Mod_Helper.My.Settings.dvar, form.TextBoxX1.Text)
        End Using
    End Sub

    ''' <summary>Each category in the designer's list must be matched by its text in the form's code.</summary>
    <Fact>
    Public Sub EveryListedCategoryShowsCodesOfItsOwn()
        Using form As New Mod_Helper.Form1
            form.Show()
            Dim shown As New HashSet(Of String)
            For index = 0 To form.ComboBoxEx1.Items.Count - 1
                form.ComboBoxEx1.SelectedIndex = index
                Assert.True(form.TextBoxX1.Text <> "" AndAlso shown.Add(form.TextBoxX1.Text), form.ComboBoxEx1.Text & " shows no codes of its own")
            Next
        End Using
    End Sub
End Class
