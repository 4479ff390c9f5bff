' The jobs of ../shared/JOBS.md, run on the default Form1 that the program itself uses.
' One class, so xunit runs these one after another.
Public Class FormTests

    ''' <summary>
    ''' Shows the default Form1 from MyProject.Forms and returns it. Every test that calls this
    ''' shares one form, so state left by an earlier test carries over.
    ''' </summary>
    Private Shared Function Main() As tarot.Form1
        Dim f = MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Calls Control's protected On... method by name through reflection, with empty event args, so
    ''' the event fires as if the user had acted. A misspelt name makes GetMethod return Nothing,
    ''' and Invoke then throws.
    ''' </summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal handler As String)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Two images count as equal when their pixels at (5, 5) match. The rest of each image is not
    ''' compared. box.Image must be a Bitmap.
    ''' </summary>
    Private Shared Function Shows(ByVal box As PictureBox, ByVal path As String) As Boolean
        Return CType(box.Image, Bitmap).GetPixel(5, 5) = CType(Image.FromFile(path), Bitmap).GetPixel(5, 5)
    End Function

    ''' <summary>
    ''' Gives the twelve drawn numbers in house order, szam_01 first.
    ''' </summary>
    Private Shared Function Numbers(ByVal f As tarot.Form1) As Integer()
        Return New Integer() {f.szam_01, f.szam_02, f.szam_03, f.szam_04, f.szam_05, f.szam_06, f.szam_07, f.szam_08, f.szam_09, f.szam_10, f.szam_11, f.szam_12}
    End Function

    ''' <summary>
    ''' Uses the same order as Numbers, so index 0 is PictureBox1 and matches szam_01.
    ''' </summary>
    Private Shared Function Boxes(ByVal f As tarot.Form1) As PictureBox()
        Return New PictureBox() {f.PictureBox1, f.PictureBox2, f.PictureBox3, f.PictureBox4, f.PictureBox5, f.PictureBox6, f.PictureBox7, f.PictureBox8, f.PictureBox9, f.PictureBox10, f.PictureBox11, f.PictureBox12}
    End Function

    ''' <summary>
    ''' Runs the application's non-public OnCreate method for part, which sets the splash screen or
    ''' main form, and then reads that property back. This repeats the startup steps without calling
    ''' Run.
    ''' </summary>
    Private Shared Function Start(ByVal app As tarot.My.MyApplication, ByVal part As String) As Object
        app.GetType().GetMethod("OnCreate" & part, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Return app.GetType().GetProperty(part, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app, Nothing)
    End Function

    <Fact> Public Sub StartShowsSplashThenTwelveBacks()
        ' Clearing the default instance makes OnCreateMainForm build a new Form1. Assert.Same then
        ' checks that the main form is that default instance.
        MyProject.Forms.Form1 = Nothing
        Dim app As New tarot.My.MyApplication
        Dim splash As tarot.screen = Start(app, "SplashScreen")
        splash.Show()
        Assert.Equal("Tarot", splash.Label1.Text)
        splash.Close()
        Dim f As tarot.Form1 = Start(app, "MainForm")
        Assert.Same(MyProject.Forms.Form1, f)
        f.Show()
        Assert.All(Boxes(f), Sub(b) Assert.True(Shows(b, "pakli/hatlap" & f.back & ".jpg")))
        ' A distinct count of 12 means no number was drawn twice in the deal.
        Assert.Equal(12, Numbers(f).Distinct().Count())
    End Sub

    <Fact> Public Sub ClickingTheSplashClosesIt()
        Dim splash As tarot.screen = Start(New tarot.My.MyApplication, "SplashScreen")
        splash.Show()
        ' Clicking the splash must close it. Closing a shown form disposes it, so IsDisposed is
        ' the check.
        Raise(splash, "OnClick")
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact> Public Sub NameReplacesTheEntry()
        Dim f = Main()
        f.TextBox1.Text = "Anna"
        f.Button1.PerformClick()
        ' The two spaces after "Name:" are part of the expected text. The label replaces the
        ' hidden entry box.
        Assert.Equal("Name:  Anna", f.Label14.Text)
        Assert.True(f.Label14.Visible)
        Assert.False(f.TextBox1.Visible)
    End Sub

    <Fact> Public Sub TurningACardShowsItsFaceAndText()
        Dim f = Main()
        ' Deals first, because the shared form may still hold cards turned by an earlier test.
        f.NewCardsToolStripMenuItem.PerformClick()
        Raise(f.PictureBox3, "OnClick")
        ' The face path joins the deck folder held in f.card with the card number. The text always
        ' comes from the pakli folder, whatever the deck.
        Assert.True(Shows(f.PictureBox3, "pakli/" & f.card & "nagy" & f.szam_03 & ".jpg"))
        Assert.Equal(IO.File.ReadAllText("pakli/nagy" & f.szam_03 & ".txt"), f.leir_03)
        ' A turned card's box is disabled so it cannot be turned twice, and the house label that
        ' goes with it is enabled.
        Assert.False(f.PictureBox3.Enabled)
        Assert.True(f.Label3.Enabled)
    End Sub

    <Fact> Public Sub NewDealTurnsEveryCardBack()
        Dim f = Main()
        ' Turns card 1 before dealing so the test can see the deal reset a turned card: box
        ' enabled, back shown, label disabled, text emptied.
        Raise(f.PictureBox1, "OnClick")
        f.NewCardsToolStripMenuItem.PerformClick()
        Assert.All(Boxes(f), Sub(b) Assert.True(b.Enabled AndAlso Shows(b, "pakli/hatlap" & f.back & ".jpg")))
        Assert.False(f.Label1.Enabled)
        Assert.Equal("", f.leir_01)
        Assert.Equal(12, Numbers(f).Distinct().Count())
    End Sub

    <Fact> Public Sub CardBackChangesOnlyFaceDownCards()
        Dim f = Main()
        f.NewCardsToolStripMenuItem.PerformClick()
        Raise(f.PictureBox1, "OnClick")
        ' Changing the back redraws face-down PictureBox2 only. Turned PictureBox1 keeps its face
        ' and stays disabled.
        f.ToolStripMenuItem4.PerformClick()
        Assert.True(Shows(f.PictureBox2, "pakli/hatlap2.jpg"))
        Assert.True(Shows(f.PictureBox1, f.kep_01))
        Assert.False(f.PictureBox1.Enabled)
        f.ToolStripMenuItem3.PerformClick()
        Assert.True(Shows(f.PictureBox2, "pakli/hatlap.jpg"))
    End Sub

    <Fact> Public Sub DeckChangeRedrawsOnlyTurnedCards()
        Dim f = Main()
        f.NewCardsToolStripMenuItem.PerformClick()
        Raise(f.PictureBox1, "OnClick")
        ' Changing the deck rewrites kep_01 under the egyptian folder and redraws only turned
        ' cards. ToolStripMenuItem2 returns to the images directly under pakli.
        f.EgyptianTarotToolStripMenuItem.PerformClick()
        Assert.Equal("pakli/egyptian/nagy" & f.szam_01 & ".jpg", f.kep_01)
        Assert.True(Shows(f.PictureBox1, f.kep_01))
        Assert.True(Shows(f.PictureBox2, "pakli/hatlap" & f.back & ".jpg"))
        f.ToolStripMenuItem2.PerformClick()
        Assert.True(Shows(f.PictureBox1, "pakli/nagy" & f.szam_01 & ".jpg"))
    End Sub

    <Fact> Public Sub HoveringAHouseShowsItsCardText()
        Dim f = Main()
        f.NewCardsToolStripMenuItem.PerformClick()
        Raise(f.PictureBox5, "OnClick")
        ' The tooltip text is the turned card's text file, drawn by the ToolTip itself because
        ' OwnerDraw is off.
        Raise(f.Label5, "OnMouseHover")
        Assert.Equal(IO.File.ReadAllText("pakli/nagy" & f.szam_05 & ".txt"), f.ToolTip1.GetToolTip(f.Label5))
        Assert.False(f.ToolTip1.OwnerDraw)
    End Sub

    <Fact> Public Sub ExportWritesTheSpreadUnderNobody()
        Dim f = Main()
        ' An empty nev makes the export use "nobody" in both the file name and the third line.
        f.nev = ""
        f.NewCardsToolStripMenuItem.PerformClick()
        Raise(f.PictureBox1, "OnClick")
        ' If the export shows a modal window, PerformClick waits until it closes. This timer ticks
        ' while that window runs its message loop and closes every form except f.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If box IsNot f Then box.Close()
                                    Next
                                End Sub
        closer.Start()
        f.ExportToTxtToolStripMenuItem.PerformClick()
        closer.Stop()
        Dim text = IO.File.ReadAllText("nobody_" & f.falj & ".txt")
        Assert.StartsWith("Tarot Astrological Spread " & vbCrLf & f.falj & vbCrLf & "nobody" & vbCrLf, text)
        ' Carriage returns in a card's text are written to the export as spaces.
        Assert.Contains(Replace(f.leir_01, vbCr, " "), text)
        Assert.Contains("XII. House", text)
    End Sub

    <Fact> Public Sub AboutShowsTitleVersionCopyright()
        Dim f = Main()
        f.AboutToolStripMenuItem.PerformClick()
        Dim about = MyProject.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Equal("Tarot Astrological Spread", about.LabelProductName.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal("© 2009 studio.example", about.LabelCopyright.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact> Public Sub ExitClosesTheMainForm()
        Dim f = Main()
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact> Public Sub SzamDrawsTwelveDistinctNumbersFrom1To22()
        Dim f = Main()
        ' Each of the 300 calls redraws the numbers that the test reads back from f, so szam must
        ' update the default form's fields. Each draw must hold twelve distinct values from 1 to
        ' 22 inclusive.
        For i = 1 To 300
            tarot.Module1.szam()
            Assert.Equal(12, Numbers(f).Distinct().Count())
            Assert.All(Numbers(f), Sub(n) Assert.InRange(n, 1, 22))
        Next
    End Sub

End Class
