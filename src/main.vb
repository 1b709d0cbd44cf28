Partial Public Class main
    Inherits Form

    ''' <summary>
    ''' Runs one stage of a staged rewrite of maintxt, picked by the number in dprotxt, so a caller
    ''' drives it by calling it again and again with dprotxt set to -4, -3 and so on up to 174;
    ''' nothing in this method writes dprotxt. Stages 0 to 83 and 90 to 173 each rewrite maintxt
    ''' once through brinono. Stage 174 turns the result into characters. Any runtime error after
    ''' the handler is armed puts patxt back into maintxt and resets the controls.
    ''' </summary>
    Sub dec()
        ' Holds the stage as text. Val returns a Double, and assigning it here gives its string
        ' form. So "07" in dprotxt becomes "7" and matches Case "7", while "2.5" matches no Case
        ' and leaves every control unchanged for that call.
        Dim stepText As String

        ' The ten indexes are sums of Val over text boxes, rounded to Integer on assignment; with
        ' xx2, xx3 and xx4 holding 1, 2 and 0, idx1 is 3. Text that Val cannot read from its start
        ' counts as 0. They are recomputed on every call, so editing these boxes between stages
        ' changes which entries later stages pick. Because they run before On Error GoTo A, a
        ' conversion error here does not reach the handler.
        Dim idx1 As Integer = Val(xx2.Text) + Val(xx3.Text) + Val(xx4.Text)
        Dim idx2 As Integer = Val(xx5.Text) + Val(zz0.Text) + Val(zz1.Text)
        Dim idx3 As Integer = Val(zz2.Text) + Val(zz3.Text)
        Dim idx4 As Integer = Val(zz4.Text) + Val(vv0.Text)
        Dim idx5 As Integer = Val(vv1.Text) + Val(vv2.Text)
        Dim idx6 As Integer = Val(vv3.Text) + Val(vv4.Text)
        ' Several indexes share boxes. vv2 feeds idx5, idx7 and idx10, vv4 feeds idx6 and idx7,
        ' and xx2 feeds idx1 and idx8, so changing one box can move more than one index.
        Dim idx7 As Integer = Val(vv4.Text) + Val(vv2.Text)
        Dim idx8 As Integer = Val(xx2.Text) + Val(xx5.Text)
        Dim idx9 As Integer = Val(zz2.Text) + Val(vv3.Text)
        ' idx10 shares zz3 with idx3 and vv2 with idx5 and idx7, so no index here is independent
        ' of every other.
        Dim idx10 As Integer = Val(vv2.Text) + Val(zz3.Text)

        ' From here on, any runtime error jumps to label A and abandons the run, for example an
        ' index past the end of a list box or a final slice that runs past the text.
        On Error GoTo A
        ' Val reads only the leading number, so "12abc" gives stage 12, and text with no leading
        ' digits gives stage 0.
        stepText = Val(dprotxt.Text)
        Select Case stepText

            ' First stage. It calls showpro and disables debot, then calls getran and disaa.
            ' Within this method, only the error path at label A sets debot back to enabled.
            Case "-4"
                showpro()
                debot.Enabled = False
                tip.Text = "Loadin Binary Code"
                getran()
                ' disaa here is paired with enaa, which both the finishing stage 174 and the error
                ' path call, so either way the run ends the same thing is undone.
                disaa()


            ' Fills the lists read by stages 0 to 83. Both loads must have run before stage 0,
            ' because ListBox3 is read at positions 0 to 83 and ListBox4 loses one entry per
            ' stage.
            Case "-3"
                tip.Text = "Loadin Matrix 4 and 3"
                loadlist3()
                loadlist4()

            ' Stage -2 changes only the status text.
            Case "-2"
                tip.Text = "Filter>>>>"

            ' Shortens detim's Interval to 50 ahead of the 84 rewriting stages. Stage 84 raises it
            ' to 1000, twenty times longer, and stage 87 drops it back to 50.
            Case "-1"
                detim.Interval = 50
                tip.Text = "Now... Decrypt 4 and 3 .. Wait"
            ' Each rewriting stage passes three things to brinono: maintxt, one ListBox4 entry at
            ' a computed index, and the ListBox3 entry at the stage's own number. It then stores
            ' the result back in maintxt, so the stages are chained and their order decides the
            ' output. Here idx1 picks from ListBox4 and position 0 of ListBox3.
            Case "0"
                ' Val(idx1) turns the Integer into text and back into a Double that Items converts
                ' again, so the position read is idx1 itself.
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(0).ToString)
                ' Removing the used entry shifts every later entry down by one, so the same index
                ' value points at a different entry in later stages. With idx1 = 3, stage 0 takes
                ' entry 3, and stage 10 then reads what was entry 4, provided no stage in between
                ' removed an entry at or below position 3.
                ListBox4.Items.RemoveAt(Val(idx1))
            ' From stage 1 to stage 9, each stage takes the next of idx2 to idx10, paired with the
            ' ListBox3 position equal to the stage number.
            Case "1"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(1).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "2"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(2).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "3"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(3).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "4"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(4).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "5"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(5).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "6"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(6).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "7"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(7).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "8"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(8).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "9"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(9).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            ' Stage 10 starts the second round of the ten indexes at idx1, against ListBox3
            ' position 10, and reaches idx10 at stage 19.
            Case "10"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(10).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "11"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(11).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "12"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(12).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "13"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(13).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "14"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(14).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "15"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(15).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "16"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(16).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "17"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(17).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "18"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(18).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "19"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(19).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            ' Stage 20 begins a third round, which stops at idx7 in stage 26.
            Case "20"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(20).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "21"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(21).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "22"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(22).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "23"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(23).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "24"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(24).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "25"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(25).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "26"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(26).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            ' Stage 27 goes back to idx1 instead of going on to idx8. From here the rotation
            ' cycles idx1 to idx10 in turn through stage 83, so idx1 is used at stages 27, 37, 47,
            ' 57, 67 and 77.
            Case "27"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(27).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "28"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(28).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "29"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(29).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "30"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(30).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "31"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(31).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "32"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(32).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "33"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(33).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "34"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(34).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "35"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(35).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "36"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(36).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            Case "37"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(37).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "38"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(38).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "39"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(39).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "40"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(40).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "41"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(41).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "42"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(42).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "43"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(43).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "44"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(44).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "45"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(45).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "46"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(46).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            Case "47"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(47).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "48"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(48).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "49"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(49).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "50"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(50).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "51"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(51).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "52"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(52).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "53"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(53).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "54"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(54).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "55"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(55).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "56"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(56).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            Case "57"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(57).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "58"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(58).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "59"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(59).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "60"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(60).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "61"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(61).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "62"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(62).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "63"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(63).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "64"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(64).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "65"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(65).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "66"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(66).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            Case "67"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(67).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "68"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(68).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "69"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(69).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "70"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(70).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "71"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(71).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))

            Case "72"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(72).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            Case "73"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(73).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            Case "74"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx8)).ToString, ListBox3.Items(74).ToString)
                ListBox4.Items.RemoveAt(Val(idx8))
            Case "75"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx9)).ToString, ListBox3.Items(75).ToString)
                ListBox4.Items.RemoveAt(Val(idx9))
            Case "76"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx10)).ToString, ListBox3.Items(76).ToString)
                ListBox4.Items.RemoveAt(Val(idx10))
            Case "77"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx1)).ToString, ListBox3.Items(77).ToString)
                ListBox4.Items.RemoveAt(Val(idx1))
            Case "78"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx2)).ToString, ListBox3.Items(78).ToString)
                ListBox4.Items.RemoveAt(Val(idx2))
            Case "79"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx3)).ToString, ListBox3.Items(79).ToString)
                ListBox4.Items.RemoveAt(Val(idx3))
            Case "80"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx4)).ToString, ListBox3.Items(80).ToString)
                ListBox4.Items.RemoveAt(Val(idx4))
            Case "81"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx5)).ToString, ListBox3.Items(81).ToString)
                ListBox4.Items.RemoveAt(Val(idx5))
            Case "82"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx6)).ToString, ListBox3.Items(82).ToString)
                ListBox4.Items.RemoveAt(Val(idx6))
            ' Last stage on ListBox4 and ListBox3. ListBox3 needs at least 84 entries for
            ' positions 0 to 83. ListBox4 has lost 83 entries by now and must still hold more than
            ' idx7 entries, so with idx7 = 5 it must have started with at least 89.
            Case "83"
                maintxt.Text = brinono(maintxt.Text, ListBox4.Items(Val(idx7)).ToString, ListBox3.Items(83).ToString)
                ListBox4.Items.RemoveAt(Val(idx7))
            ' Raises detim's Interval to 1000 and gives ProgressBar1 a range of 84 to 174, 90
            ' wide, matching the stage numbers still to come. Value is set last so it lies inside
            ' the new range.
            Case "84"
                detim.Interval = 1000
                ProgressBar1.Minimum = 84
                ProgressBar1.Maximum = 174
                ProgressBar1.Value = 84

            ' Reloads ListBox1 and ListBox2 for stages 90 to 173. Those stages read them the way
            ' stages 0 to 83 read ListBox3 and ListBox4.
            Case "85"
                tip.Text = "Re-Load Matrix 2 and 1"
                loadlist1()
                loadlist2()
            ' Stage 86 only sets tip. Stage 87 returns detim's Interval to 50. Stages 88 and 89
            ' match no Case, so calls at those stages change nothing.
            Case "86"
                tip.Text = "Now...Decrypt 2 and 1..Wait"
            Case "87"
                detim.Interval = 50

            ' Second chain. It uses the same index rotation as stages 0 to 83, with ListBox2 in
            ' place of ListBox4 and ListBox1 read at the stage number minus 90. So stage 90 reads
            ' ListBox1 position 0 and stage 173 reads position 83.
            Case "90"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(0).ToString)
                ' As with ListBox4, each removal shifts later ListBox2 entries down. ListBox2 must
                ' start with at least 84 entries, plus enough that each late index is still in
                ' range when its stage runs.
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "91"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(1).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "92"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(2).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "93"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(3).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "94"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(4).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "95"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(5).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "96"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(6).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "97"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(7).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "98"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(8).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "99"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(9).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            ' Stage 100 starts the second round of indexes for ListBox2, paired with ListBox1
            ' position 10, as stage 10 did for ListBox3.
            Case "100"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(10).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "101"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(11).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "102"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(12).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "103"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(13).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "104"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(14).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "105"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(15).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "106"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(16).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "107"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(17).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "108"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(18).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "109"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(19).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            ' Stage 110 begins the third round, which, as in the first chain, stops at idx7 in
            ' stage 116.
            Case "110"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(20).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "111"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(21).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "112"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(22).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "113"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(23).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "114"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(24).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "115"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(25).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "116"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(26).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            ' Stage 117 mirrors stage 27: the rotation returns to idx1 here rather than going on
            ' to idx8, and then cycles all ten indexes through stage 173.
            Case "117"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(27).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "118"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(28).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "119"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(29).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "120"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(30).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "121"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(31).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "122"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(32).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "123"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(33).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "124"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(34).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "125"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(35).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "126"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(36).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            Case "127"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(37).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "128"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(38).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "129"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(39).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "130"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(40).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "131"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(41).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "132"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(42).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "133"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(43).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "134"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(44).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "135"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(45).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "136"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(46).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            Case "137"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(47).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "138"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(48).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "139"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(49).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "140"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(50).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "141"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(51).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "142"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(52).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "143"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(53).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "144"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(54).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "145"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(55).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "146"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(56).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            Case "147"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(57).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "148"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(58).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "149"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(59).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "150"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(60).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "151"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(61).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "152"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(62).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "153"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(63).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "154"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(64).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "155"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(65).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "156"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(66).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            Case "157"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(67).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "158"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(68).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "159"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(69).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "160"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(70).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "161"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(71).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "162"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(72).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            Case "163"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(73).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))
            Case "164"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx8)).ToString, ListBox1.Items(74).ToString)
                ListBox2.Items.RemoveAt(Val(idx8))
            Case "165"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx9)).ToString, ListBox1.Items(75).ToString)
                ListBox2.Items.RemoveAt(Val(idx9))
            Case "166"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx10)).ToString, ListBox1.Items(76).ToString)
                ListBox2.Items.RemoveAt(Val(idx10))
            Case "167"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx1)).ToString, ListBox1.Items(77).ToString)
                ListBox2.Items.RemoveAt(Val(idx1))
            Case "168"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx2)).ToString, ListBox1.Items(78).ToString)
                ListBox2.Items.RemoveAt(Val(idx2))
            Case "169"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx3)).ToString, ListBox1.Items(79).ToString)
                ListBox2.Items.RemoveAt(Val(idx3))
            Case "170"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx4)).ToString, ListBox1.Items(80).ToString)
                ListBox2.Items.RemoveAt(Val(idx4))
            Case "171"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx5)).ToString, ListBox1.Items(81).ToString)
                ListBox2.Items.RemoveAt(Val(idx5))
            Case "172"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx6)).ToString, ListBox1.Items(82).ToString)
                ListBox2.Items.RemoveAt(Val(idx6))
            ' Last rewriting stage. Stage 174 runs filter and then slices maintxt in groups of
            ' eight, so the text left after filter must have a length that is a multiple of eight.
            Case "173"
                maintxt.Text = brinono(maintxt.Text, ListBox2.Items(Val(idx7)).ToString, ListBox1.Items(83).ToString)
                ListBox2.Items.RemoveAt(Val(idx7))


            ' Final stage. It runs filter and enaa, then disables detim, as the error path also
            ' does, before converting the text.
            Case "174"
                filter()
                enaa()
                detim.Enabled = False
                ' Copies maintxt once, so the loop reads a fixed string while maintxt itself stays
                ' unchanged until the conversion is done.
                Dim iStr As String = maintxt.Text
                Dim oStr As String = ""
                ' Reads the text eight characters at a time. A 16-character text gives pos 0 and
                ' 8, so two output characters. A 20-character text reaches pos 16, where
                ' Substring(16, 8) runs past the end and the error jumps to label A. An empty text
                ' runs the loop zero times, so maintxt ends up empty.
                For pos As Integer = 0 To iStr.Length - 1 Step 8
                    Dim sTmp As String = iStr.Substring(pos, 8)
                    ' Each slice's number from BinaryToLong becomes one character through Chr. Chr
                    ' throws for values outside -32768 to 65535, which also ends at label A.
                    Dim lTmp As Long = BinaryToLong(sTmp)
                    ' Characters are appended in slice order, so output character k comes from
                    ' input characters 8k to 8k+7.
                    oStr += Chr(lTmp)
                Next
                ' maintxt is replaced only after every slice has converted. A failure part-way
                ' leaves the earlier text in place for label A to overwrite with patxt.
                maintxt.Text = oStr

                ' After the message, tip and pro are reset, and hidepro pairs with the showpro
                ' call made at stage -4.
                MsgBox(" Finished Decrypt ")
                tip.Text = ""
                ' Putting pro back to "0" leaves it as it is expected at the start of a new run.
                pro.Text = "0"
                hidepro()

        End Select

        ' Exit Sub keeps the successful path from running on into the handler below.
        Exit Sub
' Reached from any runtime error after On Error GoTo A. That includes a list index out of range, a
' bad slice, or an exception thrown inside brinono, filter or the load calls that reaches this
' method.
A:
        ' Disables detim and puts patxt's text back into maintxt, discarding partial stage output.
        ' It then undoes what stage -4 changed: enaa, debot enabled again, and hidepro. dprotxt
        ' and the list boxes are not reset here; stages -3 and 85 reload the lists on a later run.
        detim.Enabled = False
        maintxt.Text = patxt.Text
        enaa()
        debot.Enabled = True
        hidepro()

        ' The same message is shown for every error that reaches the label, whatever its cause, so
        ' it does not say which stage failed.
        MsgBox("Error in the key digital or digital fingerprint or digital signature or tampering with the code letter")

    End Sub

End Class
