''' <summary>
''' Runs a twelve-card spread on one form. Each of the twelve picture boxes starts face down,
''' showing a back image from pakli. Clicking a box loads its front image and a text interpretation,
''' both chosen by the matching szam number. A turned card disables its box and enables its label,
''' whose hover handler shows the loaded text as a tooltip. The menu picks the back set (back) and
''' the deck folder (card), deals again by calling szam and resetting every box, and exports the
''' labels and interpretations to a text file named from the entered name and the current time.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set to Now only when exporting, then formatted into falj.
    ''' </summary>
    Public datum As Date            'Variable for date and time
    ''' <summary>
    ''' Formatted time with each ':' turned into '-'. It is the file name suffix and the second line
    ''' of the exported text.
    ''' </summary>
    Public falj As String          'Variable for file name
    ''' <summary>
    ''' Set from TextBox1 by Button1 and Nothing until then. The export turns an empty or unset
    ''' value into "nobody" and stores that here, so later exports reuse it.
    ''' </summary>
    Public nev As String        'Variable for name

    'Variable for card picture paths
    Public kep_01 As String
    ''' <summary>
    ''' Each kep_NN is rebuilt on every click of its box from card and szam_NN, then loaded as that
    ''' box's front image.
    ''' </summary>
    Public kep_02 As String
    Public kep_03 As String
    Public kep_04 As String
    Public kep_05 As String
    Public kep_06 As String
    Public kep_07 As String
    Public kep_08 As String
    Public kep_09 As String
    Public kep_10 As String
    Public kep_11 As String
    Public kep_12 As String

    'Variable for card interpretation
    Public leir_01 As String
    ''' <summary>
    ''' Each leir_NN holds the whole interpretation file read when its card is turned, and a new
    ''' deal resets it to "". Both the tooltip and the export read it, so a card not yet turned
    ''' exports no interpretation text.
    ''' </summary>
    Public leir_02 As String
    Public leir_03 As String
    Public leir_04 As String
    Public leir_05 As String
    Public leir_06 As String
    Public leir_07 As String
    Public leir_08 As String
    Public leir_09 As String
    Public leir_10 As String
    Public leir_11 As String
    Public leir_12 As String

    'Variable for numbers
    Public szam_01 As Integer = 0
    ''' <summary>
    ''' Each szam_NN is the card number placed after "nagy" in both the image path and the text path
    ''' for box NN. All start at 0, and szam() is called on load and on every new deal before any
    ''' box is clicked.
    ''' </summary>
    Public szam_02 As Integer = 0
    Public szam_03 As Integer = 0
    Public szam_04 As Integer = 0
    Public szam_05 As Integer = 0
    Public szam_06 As Integer = 0
    Public szam_07 As Integer = 0
    Public szam_08 As Integer = 0
    Public szam_09 As Integer = 0
    Public szam_10 As Integer = 0
    Public szam_11 As Integer = 0
    Public szam_12 As Integer = 0

    ''' <summary>
    ''' Deck folder inserted between "pakli/" and "nagy". It must be empty or end in a slash:
    ''' card = "marseille/" with szam_01 = 5 gives "pakli/marseille/nagy5.jpg", and "" gives
    ''' "pakli/nagy5.jpg".
    ''' </summary>
    Public card As String = ""     'Variable for card
    ''' <summary>
    ''' Suffix after "hatlap" in the back image path: "" gives "pakli/hatlap.jpg" and "2" gives
    ''' "pakli/hatlap2.jpg". It is set by the back menu items and read whenever backs are drawn.
    ''' </summary>
    Public back As String = ""     'Variable for card back

    ''' <summary>
    ''' Turns card 1 face up. With card = "cosmic/" and szam_01 = 12, the image comes from
    ''' "pakli/cosmic/nagy12.jpg" but the text comes from "pakli/nagy12.txt", because the text path
    ''' leaves card out, so every deck shares one set of interpretations. Boxes 2 to 12 repeat these
    ''' steps with their own fields and controls.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        kep_01 = "pakli/" & card & "nagy" & szam_01 & ".jpg"                     'Card picture path
        ' Bitmap.FromFile keeps its source file open until the bitmap is disposed. Disposing the
        ' back first releases that bitmap and its file before the front replaces it.
        PictureBox1.Image.Dispose()
        PictureBox1.Image = Bitmap.FromFile(kep_01)                              'Show card

        Dim Fs As IO.FileStream
        ' FileMode.Open throws when the text file is absent. By then the front image is already
        ' showing, so the box stays enabled and leir_01 keeps its previous value.
        Fs = New IO.FileStream("pakli/nagy" & szam_01 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_01 = Tr.ReadToEnd
        ' Closing the reader also closes Fs and releases the text file.
        Tr.Close()

        ' A disabled box raises no further clicks, so a turned card can't be reloaded. Enabling
        ' Label1 lets its hover show leir_01, and NewCardsToolStripMenuItem_Click reverses both
        ' steps.
        PictureBox1.Enabled = False
        Label1.Enabled = True
        Label1.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        kep_02 = "pakli/" & card & "nagy" & szam_02 & ".jpg"
        PictureBox2.Image.Dispose()
        PictureBox2.Image = Bitmap.FromFile(kep_02)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_02 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_02 = Tr.ReadToEnd
        Tr.Close()

        PictureBox2.Enabled = False
        Label2.Enabled = True
        Label2.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' From here the handler names use Picturebox casing. Only the Handles clause ties each handler
    ''' to its control, so renaming the method changes nothing.
    ''' </summary>
    Private Sub Picturebox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        kep_03 = "pakli/" & card & "nagy" & szam_03 & ".jpg"
        PictureBox3.Image.Dispose()
        PictureBox3.Image = Bitmap.FromFile(kep_03)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_03 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_03 = Tr.ReadToEnd
        Tr.Close()

        PictureBox3.Enabled = False
        Label3.Enabled = True
        Label3.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        kep_04 = "pakli/" & card & "nagy" & szam_04 & ".jpg"
        PictureBox4.Image.Dispose()
        PictureBox4.Image = Bitmap.FromFile(kep_04)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_04 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_04 = Tr.ReadToEnd
        Tr.Close()

        PictureBox4.Enabled = False
        Label4.Enabled = True
        Label4.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        ' Card 5 follows the same path rule: with card = "" and szam_05 = 7 this loads
        ' "pakli/nagy7.jpg".
        kep_05 = "pakli/" & card & "nagy" & szam_05 & ".jpg"
        PictureBox5.Image.Dispose()
        PictureBox5.Image = Bitmap.FromFile(kep_05)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_05 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_05 = Tr.ReadToEnd
        Tr.Close()

        PictureBox5.Enabled = False
        Label5.Enabled = True
        Label5.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

        kep_06 = "pakli/" & card & "nagy" & szam_06 & ".jpg"
        PictureBox6.Image.Dispose()
        PictureBox6.Image = Bitmap.FromFile(kep_06)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_06 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_06 = Tr.ReadToEnd
        Tr.Close()

        PictureBox6.Enabled = False
        Label6.Enabled = True
        Label6.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click

        kep_07 = "pakli/" & card & "nagy" & szam_07 & ".jpg"
        PictureBox7.Image.Dispose()
        PictureBox7.Image = Bitmap.FromFile(kep_07)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_07 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_07 = Tr.ReadToEnd
        Tr.Close()

        PictureBox7.Enabled = False
        Label7.Enabled = True
        Label7.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click

        kep_08 = "pakli/" & card & "nagy" & szam_08 & ".jpg"
        PictureBox8.Image.Dispose()
        PictureBox8.Image = Bitmap.FromFile(kep_08)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_08 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_08 = Tr.ReadToEnd
        Tr.Close()

        PictureBox8.Enabled = False
        Label8.Enabled = True
        Label8.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

        kep_09 = "pakli/" & card & "nagy" & szam_09 & ".jpg"
        PictureBox9.Image.Dispose()
        PictureBox9.Image = Bitmap.FromFile(kep_09)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_09 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_09 = Tr.ReadToEnd
        Tr.Close()

        PictureBox9.Enabled = False
        Label9.Enabled = True
        Label9.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click

        kep_10 = "pakli/" & card & "nagy" & szam_10 & ".jpg"
        PictureBox10.Image.Dispose()
        PictureBox10.Image = Bitmap.FromFile(kep_10)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_10 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_10 = Tr.ReadToEnd
        Tr.Close()

        PictureBox10.Enabled = False
        Label10.Enabled = True
        Label10.Cursor = Cursors.Hand
    End Sub

    Private Sub Picturebox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click

        kep_11 = "pakli/" & card & "nagy" & szam_11 & ".jpg"
        PictureBox11.Image.Dispose()
        PictureBox11.Image = Bitmap.FromFile(kep_11)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_11 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_11 = Tr.ReadToEnd
        Tr.Close()

        PictureBox11.Enabled = False
        Label11.Enabled = True
        Label11.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Like every card handler, it reads card and szam_12 at click time. A deck or number changed
    ''' before the click applies to this card, while cards already face up keep what they loaded.
    ''' </summary>
    Private Sub Picturebox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click

        kep_12 = "pakli/" & card & "nagy" & szam_12 & ".jpg"
        PictureBox12.Image.Dispose()
        PictureBox12.Image = Bitmap.FromFile(kep_12)

        Dim Fs As IO.FileStream
        Fs = New IO.FileStream("pakli/nagy" & szam_12 & ".txt", IO.FileMode.Open, IO.FileAccess.Read)
        Dim Tr As New IO.StreamReader(Fs)
        leir_12 = Tr.ReadToEnd
        Tr.Close()

        PictureBox12.Enabled = False
        Label12.Enabled = True
        Label12.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' SetToolTip runs on each hover, so the text always matches the leir_01 loaded by the most
    ''' recent turn of box 1.
    ''' </summary>
    Private Sub Label1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseHover
        ToolTip1.SetToolTip(Label1, leir_01)                                     'Show card interpretation
    End Sub
    Private Sub Label2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseHover
        ToolTip1.SetToolTip(Label2, leir_02)
    End Sub
    Private Sub Label3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseHover
        ToolTip1.SetToolTip(Label3, leir_03)
    End Sub
    Private Sub Label4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseHover
        ToolTip1.SetToolTip(Label4, leir_04)
    End Sub
    Private Sub Label5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseHover
        ToolTip1.SetToolTip(Label5, leir_05)
    End Sub
    Private Sub Label6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseHover
        ToolTip1.SetToolTip(Label6, leir_06)
    End Sub
    Private Sub Label7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseHover
        ToolTip1.SetToolTip(Label7, leir_07)
    End Sub
    Private Sub Label8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseHover
        ToolTip1.SetToolTip(Label8, leir_08)
    End Sub
    Private Sub Label9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseHover
        ToolTip1.SetToolTip(Label9, leir_09)
    End Sub
    Private Sub Label10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseHover
        ToolTip1.SetToolTip(Label10, leir_10)
    End Sub
    Private Sub Label11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseHover
        ToolTip1.SetToolTip(Label11, leir_11)
    End Sub
    Private Sub Label12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseHover
        ToolTip1.SetToolTip(Label12, leir_12)
    End Sub

    ''' <summary>
    ''' Runs before the form first shows. It hides the name display until Button1 fills it, calls
    ''' szam() before any box can be clicked, and gives every box a back image.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Label14.Visible = False

        Call szam()      'Random number

        ' Every box needs an image here, because each click handler and the new-deal handler call
        ' Image.Dispose on the current one. Each box loads its own bitmap, so disposing one leaves
        ' the others intact. With back still "", the file is "pakli/hatlap.jpg".
        PictureBox1.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox2.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox3.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox4.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox5.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox6.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox7.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox8.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox9.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox10.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox11.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        PictureBox12.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()            'Close function
    End Sub

    ''' <summary>
    ''' Deals again. It disables the labels first so no tooltip can show a stale reading, then calls
    ''' szam(). Each box is then made clickable again, gets a fresh back in the current back style,
    ''' and has its interpretation cleared.
    ''' </summary>
    Private Sub NewCardsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCardsToolStripMenuItem.Click

        Label1.Enabled = False
        Label2.Enabled = False
        Label3.Enabled = False
        Label4.Enabled = False
        Label5.Enabled = False
        Label6.Enabled = False
        Label7.Enabled = False
        Label8.Enabled = False
        Label9.Enabled = False
        Label10.Enabled = False
        Label11.Enabled = False
        Label12.Enabled = False

        Call szam()       'Random number

        PictureBox1.Enabled = True
        ' Releases whatever the box holds, front or back, before the new back loads. Without this
        ' the old file stays open until the bitmap is collected.
        PictureBox1.Image.Dispose()
        PictureBox1.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        ' Clearing the text means an export after a new deal writes no reading for a card until it
        ' is turned again.
        leir_01 = ""
        PictureBox2.Enabled = True
        PictureBox2.Image.Dispose()
        PictureBox2.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_02 = ""
        PictureBox3.Enabled = True
        PictureBox3.Image.Dispose()
        PictureBox3.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_03 = ""
        PictureBox4.Enabled = True
        PictureBox4.Image.Dispose()
        PictureBox4.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_04 = ""
        PictureBox5.Enabled = True
        PictureBox5.Image.Dispose()
        PictureBox5.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_05 = ""
        PictureBox6.Enabled = True
        PictureBox6.Image.Dispose()
        PictureBox6.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_06 = ""
        PictureBox7.Enabled = True
        PictureBox7.Image.Dispose()
        PictureBox7.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_07 = ""
        PictureBox8.Enabled = True
        PictureBox8.Image.Dispose()
        PictureBox8.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_08 = ""
        PictureBox9.Enabled = True
        PictureBox9.Image.Dispose()
        PictureBox9.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_09 = ""
        PictureBox10.Enabled = True
        PictureBox10.Image.Dispose()
        PictureBox10.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_10 = ""
        PictureBox11.Enabled = True
        PictureBox11.Image.Dispose()
        PictureBox11.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_11 = ""
        PictureBox12.Enabled = True
        PictureBox12.Image.Dispose()
        PictureBox12.Image = Bitmap.FromFile("pakli/hatlap" & back & ".jpg")
        leir_12 = ""

    End Sub

    ''' <summary>
    ''' Writes the spread to a text file under a relative name, so it lands in the current working
    ''' directory. Then it shows the path and opens the file in Notepad.
    ''' </summary>
    Private Sub ExportToTxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToTxtToolStripMenuItem.Click

        datum = Now     'Date and time
        ' The "f" pattern follows the current culture. Replacing ':' keeps the time usable in a
        ' file name, so a time shown as 14:05 becomes 14-05.
        falj = Replace(datum.ToString("f"), ":", "-")   'Replace ':' with '-'

        ' VB's string = treats Nothing as equal to "", so a name never entered also becomes
        ' "nobody".
        If nev = "" Then                                'If the name is empty
            nev = "nobody"                              'Name = "nobody"
        End If

        ' Splitting on invalid file name characters and rejoining with '-' replaces each one, so
        ' the name "a/b" gives "a-b". FileMode.Create overwrites an existing file, which happens
        ' when the same name exports twice with the same formatted time.
        Dim Fs As New IO.FileStream(String.Join("-", nev.Split(IO.Path.GetInvalidFileNameChars())) & "_" & falj & ".txt", IO.FileMode.Create, IO.FileAccess.Write)
        Dim Tr As New IO.StreamWriter(Fs)
        Tr.Write("Tarot Astrological Spread " & vbCrLf)                             'Write to file
        Tr.Write(falj & vbCrLf)
        ' The header holds nev as entered, not the cleaned form used in the file name.
        Tr.Write(nev & vbCrLf)
        Tr.Write(vbCrLf)
        ' Each card section is an 80-dash rule, the label text, a blank line, the interpretation
        ' and a blank line. Only vbCr is replaced, so a CRLF break inside a text becomes a space
        ' and a bare LF.
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label1.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_01, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label2.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_02, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label3.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_03, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label4.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_04, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label5.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_05, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label6.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_06, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label7.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_07, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label8.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_08, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label9.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_09, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label10.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_10, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label11.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(Replace(leir_11, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        Tr.Write(StrDup(80, "-") & vbCrLf)
        Tr.Write(Replace(Label12.Text, vbCr, " ") & vbCrLf)
        Tr.Write(vbCrLf)
        ' The last section stops after its interpretation line, with no trailing blank line or
        ' rule.
        Tr.Write(Replace(leir_12, vbCr, " ") & vbCrLf)

        ' Closing the writer flushes the buffered text and closes Fs. Fs is used after this only
        ' for its Name.
        Tr.Close()

        ' Fs.Name reports the path of the file just written, resolved from the relative name.
        MessageBox.Show("File location is:    " & Fs.Name, "Export done!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)         'MessageBox
        ' Notepad gets the same path as its argument, so it opens the file that was just written.
        Process.Start("notepad.exe", Fs.Name)       'Open the file in Notepad

    End Sub

    ''' <summary>
    ''' The back menu items set back and then call hatlap. This one picks the plain back,
    ''' "pakli/hatlap.jpg".
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        back = ""                  'Variable for back of card
        Call hatlap()              'Call function hatlap

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        ' Backs drawn after this use "pakli/hatlap2.jpg".
        back = "2"
        Call hatlap()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click

        back = "3"
        Call hatlap()

    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        back = "4"
        Call hatlap()

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click

        back = "5"
        Call hatlap()

    End Sub

    ''' <summary>
    ''' The deck menu items set card and then call kartya. This one clears the folder, so fronts
    ''' come straight from pakli, for example "pakli/nagy5.jpg".
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        card = ""                 'Variable for card
        Call kartya()             'Call function kartya

    End Sub

    Private Sub MarseilleTarotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarseilleTarotToolStripMenuItem.Click

        ' The trailing slash separates the folder from "nagy", as in "pakli/". Windows and Mono
        ' both accept it.
        card = "marseille" & "/"
        Call kartya()

    End Sub

    Private Sub CosmicTarotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CosmicTarotToolStripMenuItem.Click

        ' Cards turned after this take their fronts from "pakli/cosmic/", for example
        ' "pakli/cosmic/nagy5.jpg", while their text still comes from pakli.
        card = "cosmic" & "/"
        Call kartya()

    End Sub

    Private Sub DaVinciTarotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DaVinciTarotToolStripMenuItem.Click

        card = "davinci" & "/"
        Call kartya()

    End Sub

    Private Sub EgyptianTarotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EgyptianTarotToolStripMenuItem.Click

        card = "egyptian" & "/"
        Call kartya()

    End Sub

    Private Sub DecameronTarotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecameronTarotToolStripMenuItem.Click

        card = "decameron" & "/"
        Call kartya()

    End Sub

    ''' <summary>
    ''' Stores the name for the export and shows it in Label14, which Form1_Load hid. It hides
    ''' TextBox1, Label13 and Button1, so the name is entered once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        nev = TextBox1.Text         'Text from TextBox1 to variable name
        Label13.Visible = False
        TextBox1.Visible = False
        Button1.Visible = False
        Label14.Text = "Name:  " & nev
        Label14.Visible = True

    End Sub

    ''' <summary>
    ''' Show opens the about box through VB's default form instance without blocking, so the main
    ''' form stays usable.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        AboutBox1.Show()

    End Sub
End Class
