''' <summary>
''' Tests that Form1 starts with the WebBrowser1 panel hidden and disabled, that every Stream and
''' World submenu item shows the panel, and that a double-click hides it again. The first test
''' reaches Form1 through the program's own startup path. Each test makes and shows its own form
''' inside Using, so no state carries between tests.
''' </summary>
Public Class Form1Tests

    ' The program's own start, up to its main form, without the message loop.
    Private Class TestApplication
        Inherits Global.Live.My.MyApplication

        Public Function CreateMainForm() As Form
            ' MainForm is read only after OnCreateMainForm has run, because that call is what
            ' assigns it.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ' Raises Form1's own MouseDoubleClick, as a double-click on the form does.
    Private Class DoubleClickableForm1
        Inherits Form1

        Public Sub DoubleClickForm()
            ' This is a left button, two clicks at point (200, 150), with wheel delta 0.
            OnMouseDoubleClick(New MouseEventArgs(MouseButtons.Left, 2, 200, 150, 0))
        End Sub
    End Class

    <Fact>
    Public Sub Start_ShowsForm1WithThePanelHiddenAndDisabled()
        Using form = DirectCast(New TestApplication().CreateMainForm(), Form1)
            form.Show()
            Assert.Equal("Live - Dbl Click Menu", form.Text)
            Assert.False(form.WebBrowser1.Visible)
            Assert.False(CType(form.WebBrowser1, Control).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Stream_EachItemShowsThePanel()
        AssertEachItemShowsThePanel(Function(form) form.StreamToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub World_EachItemShowsThePanel()
        AssertEachItemShowsThePanel(Function(form) form.WorldToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub DoubleClick_HidesTheShownPanel()
        Using form As New DoubleClickableForm1
            form.Show()
            form.SkyNewsToolStripMenuItem.PerformClick()
            Assert.True(form.WebBrowser1.Visible)
            form.DoubleClickForm()
            Assert.False(form.WebBrowser1.Visible)
        End Using
    End Sub

    Private Shared Sub AssertEachItemShowsThePanel(menu As Func(Of Form1, ToolStripMenuItem))
        Using form As New Form1
            form.Show()
            Dim items = menu(form).DropDownItems
            ' Checking for exactly eight items first means an added or removed item fails the test
            ' instead of quietly changing what gets checked.
            Assert.Equal(8, items.Count)
            For Each item As ToolStripItem In items
                ' The panel is hidden again before each click, so each pass proves that this item
                ' showed it; the item's text names any failure.
                form.WebBrowser1.Visible = False
                item.PerformClick()
                Assert.True(form.WebBrowser1.Visible, item.Text)
            Next
        End Using
    End Sub

End Class
