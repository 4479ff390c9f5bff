''' <summary>
''' Draws twelve card numbers and shows matching card images in twelve picture boxes on Form1,
''' keeping all state in Form1's fields and controls. szam fills szam_01 to szam_12 with distinct
''' values. kartya turns each value into a face-image path, stores it in kep_01 to kep_12, and shows
''' either that face or the back image, depending on whether the matching label is enabled. hatlap
''' only touches slots whose label is disabled: it re-enables their picture box and puts the back
''' image in it. kartya reads whatever numbers szam last stored, so a fresh deal needs szam first.
''' </summary>
Module Module1

    ''' <summary>
    ''' Handles all twelve slots in the same way, so a change to one block must be copied to the
    ''' other eleven to keep the slots consistent.
    ''' </summary>
    Sub kartya()
        ' The path is always rebuilt, even for a slot that will show its back, so kep_01 holds the
        ' face path whichever image ends up on screen; with szam_01 = 7 it is "pakli/" & card &
        ' "nagy7.jpg", relative to the working directory.
        Form1.kep_01 = "pakli/" & Form1.card & "nagy" & Form1.szam_01 & ".jpg"
        ' Disposing frees the old image before it is replaced, and Image.FromFile keeps its file
        ' open until then; the box must already hold an image, because calling Dispose on Nothing
        ' throws NullReferenceException.
        Form1.PictureBox1.Image.Dispose()
        ' An enabled label is what makes this slot show its face; a disabled label gives the back.
        If Form1.Label1.Enabled = True Then
            Form1.PictureBox1.Image = Image.FromFile(Form1.kep_01)
        Else
            ' The back image depends only on Form1.back, so every face-down slot shows the same
            ' picture; a missing file makes Image.FromFile throw FileNotFoundException.
            Form1.PictureBox1.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The same path rule as slot 1, applied to the second number and box.
        Form1.kep_02 = "pakli/" & Form1.card & "nagy" & Form1.szam_02 & ".jpg"
        Form1.PictureBox2.Image.Dispose()
        If Form1.Label2.Enabled = True Then
            Form1.PictureBox2.Image = Image.FromFile(Form1.kep_02)
        Else
            Form1.PictureBox2.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_03 = "pakli/" & Form1.card & "nagy" & Form1.szam_03 & ".jpg"
        Form1.PictureBox3.Image.Dispose()
        If Form1.Label3.Enabled = True Then
            Form1.PictureBox3.Image = Image.FromFile(Form1.kep_03)
        Else
            Form1.PictureBox3.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_04 = "pakli/" & Form1.card & "nagy" & Form1.szam_04 & ".jpg"
        Form1.PictureBox4.Image.Dispose()
        If Form1.Label4.Enabled = True Then
            Form1.PictureBox4.Image = Image.FromFile(Form1.kep_04)
        Else
            Form1.PictureBox4.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The fifth slot follows the same path, dispose and label pattern as the slots before it.
        Form1.kep_05 = "pakli/" & Form1.card & "nagy" & Form1.szam_05 & ".jpg"
        Form1.PictureBox5.Image.Dispose()
        If Form1.Label5.Enabled = True Then
            Form1.PictureBox5.Image = Image.FromFile(Form1.kep_05)
        Else
            Form1.PictureBox5.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_06 = "pakli/" & Form1.card & "nagy" & Form1.szam_06 & ".jpg"
        Form1.PictureBox6.Image.Dispose()
        If Form1.Label6.Enabled = True Then
            Form1.PictureBox6.Image = Image.FromFile(Form1.kep_06)
        Else
            Form1.PictureBox6.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_07 = "pakli/" & Form1.card & "nagy" & Form1.szam_07 & ".jpg"
        Form1.PictureBox7.Image.Dispose()
        If Form1.Label7.Enabled = True Then
            Form1.PictureBox7.Image = Image.FromFile(Form1.kep_07)
        Else
            Form1.PictureBox7.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_08 = "pakli/" & Form1.card & "nagy" & Form1.szam_08 & ".jpg"
        Form1.PictureBox8.Image.Dispose()
        If Form1.Label8.Enabled = True Then
            Form1.PictureBox8.Image = Image.FromFile(Form1.kep_08)
        Else
            Form1.PictureBox8.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The ninth slot repeats the pattern; its label alone chooses face or back.
        Form1.kep_09 = "pakli/" & Form1.card & "nagy" & Form1.szam_09 & ".jpg"
        Form1.PictureBox9.Image.Dispose()
        If Form1.Label9.Enabled = True Then
            Form1.PictureBox9.Image = Image.FromFile(Form1.kep_09)
        Else
            Form1.PictureBox9.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_10 = "pakli/" & Form1.card & "nagy" & Form1.szam_10 & ".jpg"
        Form1.PictureBox10.Image.Dispose()
        If Form1.Label10.Enabled = True Then
            Form1.PictureBox10.Image = Image.FromFile(Form1.kep_10)
        Else
            Form1.PictureBox10.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        Form1.kep_11 = "pakli/" & Form1.card & "nagy" & Form1.szam_11 & ".jpg"
        Form1.PictureBox11.Image.Dispose()
        If Form1.Label11.Enabled = True Then
            Form1.PictureBox11.Image = Image.FromFile(Form1.kep_11)
        Else
            Form1.PictureBox11.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The last slot: with this block done, every box holds a freshly loaded image, and kep_01
        ' to kep_12 all reflect the current numbers.
        Form1.kep_12 = "pakli/" & Form1.card & "nagy" & Form1.szam_12 & ".jpg"
        Form1.PictureBox12.Image.Dispose()
        If Form1.Label12.Enabled = True Then
            Form1.PictureBox12.Image = Image.FromFile(Form1.kep_12)
        Else
            Form1.PictureBox12.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

    End Sub

    ''' <summary>
    ''' Unlike kartya, this leaves face-up slots alone and builds no face paths, so the kep_ fields
    ''' and the szam_ numbers stay as they were.
    ''' </summary>
    Sub hatlap()
        ' Only a slot whose label is disabled is reset, which is the same condition under which
        ' kartya shows the back.
        If Form1.Label1.Enabled = False Then
            ' Re-enabling the box before the new image is loaded lets the slot take input again,
            ' whatever disabled it earlier.
            Form1.PictureBox1.Enabled = True
            ' As in kartya, the box must already hold an image, or Dispose on Nothing throws.
            Form1.PictureBox1.Image.Dispose()
            Form1.PictureBox1.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label2.Enabled = False Then
            Form1.PictureBox2.Enabled = True
            Form1.PictureBox2.Image.Dispose()
            Form1.PictureBox2.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label3.Enabled = False Then
            Form1.PictureBox3.Enabled = True
            Form1.PictureBox3.Image.Dispose()
            Form1.PictureBox3.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label4.Enabled = False Then
            Form1.PictureBox4.Enabled = True
            Form1.PictureBox4.Image.Dispose()
            Form1.PictureBox4.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label5.Enabled = False Then
            Form1.PictureBox5.Enabled = True
            Form1.PictureBox5.Image.Dispose()
            Form1.PictureBox5.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label6.Enabled = False Then
            Form1.PictureBox6.Enabled = True
            Form1.PictureBox6.Image.Dispose()
            Form1.PictureBox6.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The seventh slot gets the same reset as the others.
        If Form1.Label7.Enabled = False Then
            Form1.PictureBox7.Enabled = True
            Form1.PictureBox7.Image.Dispose()
            Form1.PictureBox7.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label8.Enabled = False Then
            Form1.PictureBox8.Enabled = True
            Form1.PictureBox8.Image.Dispose()
            Form1.PictureBox8.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label9.Enabled = False Then
            Form1.PictureBox9.Enabled = True
            Form1.PictureBox9.Image.Dispose()
            Form1.PictureBox9.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label10.Enabled = False Then
            Form1.PictureBox10.Enabled = True
            Form1.PictureBox10.Image.Dispose()
            Form1.PictureBox10.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        If Form1.Label11.Enabled = False Then
            Form1.PictureBox11.Enabled = True
            Form1.PictureBox11.Image.Dispose()
            Form1.PictureBox11.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

        ' The last check; a slot with an enabled label falls through with its image and Enabled
        ' state unchanged.
        If Form1.Label12.Enabled = False Then
            Form1.PictureBox12.Enabled = True
            Form1.PictureBox12.Image.Dispose()
            Form1.PictureBox12.Image = Image.FromFile("pakli/hatlap" & Form1.back & ".jpg")
        End If

    End Sub

    ''' <summary>
    ''' Fills the twelve szam_ fields with distinct whole numbers from 1 to 22 by redrawing all
    ''' twelve whenever any two are equal.
    ''' </summary>
    Sub szam()

        ' This is rejection sampling: a single clash throws away the whole set. The chance that
        ' twelve independent draws from 22 values are all distinct is (21/22)(20/22)…(11/22),
        ' about 2.4%, so about 41 passes are expected on average.
        Do
            ' Randomize with no argument reseeds Rnd from the system timer, and it runs again on
            ' every pass of the loop.
            Randomize()
            ' Rnd returns a value in [0, 1), so Int(22 * Rnd()) is 0 to 21 and adding 1 gives 1 to
            ' 22; for example, Rnd() = 0.5 gives Int(11) + 1 = 12.
            Form1.szam_01 = Int(22 * Rnd()) + 1
            Form1.szam_02 = Int(22 * Rnd()) + 1
            Form1.szam_03 = Int(22 * Rnd()) + 1
            Form1.szam_04 = Int(22 * Rnd()) + 1
            Form1.szam_05 = Int(22 * Rnd()) + 1
            Form1.szam_06 = Int(22 * Rnd()) + 1
            Form1.szam_07 = Int(22 * Rnd()) + 1
            Form1.szam_08 = Int(22 * Rnd()) + 1
            Form1.szam_09 = Int(22 * Rnd()) + 1
            Form1.szam_10 = Int(22 * Rnd()) + 1
            Form1.szam_11 = Int(22 * Rnd()) + 1
            ' The Loop Until condition that follows ANDs every one of the 66 pairs among the
            ' twelve fields (12 × 11 / 2), so the loop ends only when no number repeats. There
            ' must be at least twelve possible values for that to be possible.
            Form1.szam_12 = Int(22 * Rnd()) + 1
        Loop Until (Form1.szam_01 <> Form1.szam_02) And (Form1.szam_01 <> Form1.szam_03) And (Form1.szam_01 <> Form1.szam_04) And (Form1.szam_01 <> Form1.szam_05) And (Form1.szam_01 <> Form1.szam_06) And (Form1.szam_01 <> Form1.szam_07) And (Form1.szam_01 <> Form1.szam_08) And (Form1.szam_01 <> Form1.szam_09) And (Form1.szam_01 <> Form1.szam_10) And (Form1.szam_01 <> Form1.szam_11) And (Form1.szam_01 <> Form1.szam_12) And (Form1.szam_02 <> Form1.szam_03) And (Form1.szam_02 <> Form1.szam_04) And (Form1.szam_02 <> Form1.szam_05) And (Form1.szam_02 <> Form1.szam_06) And (Form1.szam_02 <> Form1.szam_07) And (Form1.szam_02 <> Form1.szam_08) And (Form1.szam_02 <> Form1.szam_09) And (Form1.szam_02 <> Form1.szam_10) And (Form1.szam_02 <> Form1.szam_11) And (Form1.szam_02 <> Form1.szam_12) And (Form1.szam_03 <> Form1.szam_04) And (Form1.szam_03 <> Form1.szam_05) And (Form1.szam_03 <> Form1.szam_06) And (Form1.szam_03 <> Form1.szam_07) And (Form1.szam_03 <> Form1.szam_08) And (Form1.szam_03 <> Form1.szam_09) And (Form1.szam_03 <> Form1.szam_10) And (Form1.szam_03 <> Form1.szam_11) And (Form1.szam_03 <> Form1.szam_12) And (Form1.szam_04 <> Form1.szam_05) And (Form1.szam_04 <> Form1.szam_06) And (Form1.szam_04 <> Form1.szam_07) And (Form1.szam_04 <> Form1.szam_08) And (Form1.szam_04 <> Form1.szam_09) And (Form1.szam_04 <> Form1.szam_10) And (Form1.szam_04 <> Form1.szam_11) And (Form1.szam_04 <> Form1.szam_12) And (Form1.szam_05 <> Form1.szam_06) And (Form1.szam_05 <> Form1.szam_07) And (Form1.szam_05 <> Form1.szam_08) And (Form1.szam_05 <> Form1.szam_09) And (Form1.szam_05 <> Form1.szam_10) And (Form1.szam_05 <> Form1.szam_11) And (Form1.szam_05 <> Form1.szam_12) And (Form1.szam_06 <> Form1.szam_07) And (Form1.szam_06 <> Form1.szam_08) And (Form1.szam_06 <> Form1.szam_09) And (Form1.szam_06 <> Form1.szam_10) And (Form1.szam_06 <> Form1.szam_11) And (Form1.szam_06 <> Form1.szam_12) And (Form1.szam_07 <> Form1.szam_08) And (Form1.szam_07 <> Form1.szam_09) And (Form1.szam_07 <> Form1.szam_10) And (Form1.szam_07 <> Form1.szam_11) And (Form1.szam_07 <> Form1.szam_12) And (Form1.szam_08 <> Form1.szam_09) And (Form1.szam_08 <> Form1.szam_10) And (Form1.szam_08 <> Form1.szam_11) And (Form1.szam_08 <> Form1.szam_12) And (Form1.szam_09 <> Form1.szam_10) And (Form1.szam_09 <> Form1.szam_11) And (Form1.szam_09 <> Form1.szam_12) And (Form1.szam_10 <> Form1.szam_11) And (Form1.szam_10 <> Form1.szam_12) And (Form1.szam_11 <> Form1.szam_12)
    End Sub

End Module
