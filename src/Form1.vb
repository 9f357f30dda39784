''' <summary>
''' Hosts one embedded WebBrowser that shows YouTube live-stream and webcam pages picked from the
''' menu. The browser starts hidden and disabled. Each channel or location handler points it at one
''' fixed video page and then makes it visible, and a double-click on the form hides it again. All
''' handlers share that one control, so choosing another item replaces the current page rather than
''' opening a second view.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A disabled control takes no mouse or keyboard input. No handler here sets Enabled back
        ' to True, so the browser stays display-only for the life of the form.
        CType(WebBrowser1, Control).Enabled = False
        WebBrowser1.Visible = False
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' End stops the whole program at once rather than closing just this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub ABCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABCToolStripMenuItem.Click
        ' Navigate only starts loading, so the browser is shown right away and the page fills in
        ' as it arrives.
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=kwxtkBcayK8"))
        WebBrowser1.Visible = True
        CType(WebBrowser1, Control).Enabled = False

    End Sub

    Private Sub SetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetupToolStripMenuItem.Click

    End Sub

    Private Sub HelpWebpageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpWebpageToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Hiding leaves the last page loaded in the control. A later menu pick navigates again before
    ''' showing the browser, so the previous page is replaced.
    ''' </summary>
    Private Sub Form1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick

        WebBrowser1.Visible = False

    End Sub

    ''' <summary>
    ''' Each channel and location handler below follows the same two steps as this one. To add a
    ''' stream, copy one with a new video address and attach it to its menu item with a Handles
    ''' clause.
    ''' </summary>
    Private Sub BloombergGlobalNewsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BloombergGlobalNewsToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=dp8PhLsUcFE"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub SkyNewsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SkyNewsToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=siyW0GOBtbo"))
        WebBrowser1.Visible = True
    End Sub

    Private Sub WhistlerOlympicPlazaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhistlerOlympicPlazaToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=F0GmYDgR0r0"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub CrystalCoveBeachResortTofinoBCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CrystalCoveBeachResortTofinoBCToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=AovvFApVnKc"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub CentralMemorialParkCalgaryAlbertaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CentralMemorialParkCalgaryAlbertaToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=xsRDTfuksyI"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub SouthDevonRailwayUKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SouthDevonRailwayUKToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=G6IqTfsD3-w"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub KohSamuiThailandToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KohSamuiThailandToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=GmWiOfoQDNQ"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub TimesSquareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimesSquareToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=3Wartp7Ggck"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub JacksonHoleWyomingUSAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JacksonHoleWyomingUSAToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=1EiC9bvVGnk"))
        WebBrowser1.Visible = True
    End Sub

    Private Sub CNAToolStripMenuItem_Click(sender As Object, e As EventArgs)
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=JvZVnBn6zEI"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub DWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DWToolStripMenuItem.Click

        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=NvqKZHpKs-g"))
        WebBrowser1.Visible = True

    End Sub

    ''' <summary>
    ''' The Handles clause connects this method to the CNA item's Click event. The method name plays
    ''' no part in that wiring.
    ''' </summary>
    Private Sub CNAToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles CNAToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=JvZVnBn6zEI"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub AlJazeeraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlJazeeraToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=jL8uDJJBjMA"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub NASAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NASAToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=21X5lGlDOfg"))
        WebBrowser1.Visible = True

    End Sub

    Private Sub RTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTToolStripMenuItem.Click

        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=IFAcqaNzNSc"))
        WebBrowser1.Visible = True

    End Sub

    ''' <summary>
    ''' Picking this while another stream is showing swaps the page in place. If Visible is already
    ''' True, setting it again has no effect.
    ''' </summary>
    Private Sub LongBeachTofinoBCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LongBeachTofinoBCToolStripMenuItem.Click
        WebBrowser1.Navigate(New Uri("https://www.youtube.com/watch?v=SBj-U5c-DAY"))
        WebBrowser1.Visible = True

    End Sub
End Class
