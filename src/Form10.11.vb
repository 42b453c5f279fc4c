' Filters the comma-separated log lines held in LogZeilen into ListView1 and plays the filtered
' list back. Each radio button's CheckedChanged handler acts only when its button becomes checked.
' It calls UnvisibleMode, shows its own marker picture, rebuilds the same eleven columns, splits
' every line and adds a row for each line that passes the button's test. RadioButton10, 11 and 13
' share this work through ListeDatensaetze, passing the test as a lambda. Label138 supplies the
' number of lines to read and Label377 receives the number of rows listed, while the hidden ZNr
' column keeps each line's index so Button12 can move HScrollBar1 to it during playback.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides all ten marker pictures so the caller can then show just the one for the chosen
    ''' filter; every listing handler calls this before making its own picture visible.
    ''' </summary>
    Private Sub UnvisibleMode()

        PictureBox3.Visible = False
        PictureBox7.Visible = False
        PictureBox20.Visible = False
        PictureBox21.Visible = False
        PictureBox22.Visible = False
        PictureBox23.Visible = False
        PictureBox24.Visible = False
        PictureBox25.Visible = False
        PictureBox26.Visible = False
        PictureBox27.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton9 gains its check and when it loses it, so only
    ''' the gaining call rebuilds the list and the losing call just shows and hides Panel15. Rows
    ''' come from lines whose field 71 is the exact text "2".
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        ' Panel15 is shown and painted at once with Update, because the loop below holds the UI
        ' thread and an ordinary repaint would not arrive until the handler returns.
        Panel15.Visible = True
        Panel15.Update()

        If RadioButton9.Checked = True Then
            UnvisibleMode()
            PictureBox24.Visible = True
            ' Reset first, because the real count is written only after the loop completes, so the
            ' label reads 0 if the Try block ends on an exception.
            Label377.Text = "0"
            With ListView1
                ' Clear removes the old columns as well as the rows, so the columns are added
                ' again on every call. Their order fixes the SubItems indexes, and ZNr, the
                ' eleventh, has width 0 so it stays hidden while Button12 still reads it as
                ' SubItems(10).
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            ' Val reads only the leading number of the label, so an empty or non-numeric label
            ' gives 0 and the loop body never runs.
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""
            Dim Start As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" And i > 0 Then

                        ' Split keeps empty fields, so two commas in a row still take an index and
                        ' field positions stay fixed. A line with fewer than 74 fields makes an
                        ' index below throw, and the Catch then ends the whole listing with the
                        ' rows added so far and Label377 left at 0.
                        SatInt = Split(zeile, ",")

                        ' This is an exact text comparison, so " 2" or "2.0" is not listed.
                        If SatInt(71) = "2" Then
                            With ListView1
                                ' Details view is what makes the column headers and the sub-item
                                ' cells visible.
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                ' The first cell is field 30 divided by 1000 and passed to
                                ' SecToTime; for example "65000" gives 65. Val stops at the first
                                ' character it cannot read, so "65000ms" still gives 65000.
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                ' SubItems must be added in column order: field 29 fills Height
                                ' and field 27 fills Distance.
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                ' Speed is field 20 times 3600 / 1000, that is times 3.6, rounded
                                ' by Format to at least two digits: "5" gives 18 → "18", "2.5"
                                ' gives 9 → "09", and "40" gives 144 → "144".
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                ' Fields 42, 40 and 4 go under rem.Cap, Batt Temp and SATs as raw
                                ' text, without conversion.
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                ' Field 73 goes under flightmode, field 3 under Latitude and field
                                ' 2 under Longlatitude, all as raw text.
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                ' The line index is padded to four digits, for example 37 →
                                ' "0037", and indexes above 9999 print in full. Button12 reads it
                                ' back with Val, so the padding does not change playback.
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Written only after the loop finishes; "####0" prints 0 rather than a blank for
                ' an empty list.
                Label377.Text = Format(ListView1.Items.Count, "####0")
            Catch
            End Try
        End If
        ' Reached on every path, including after an exception caught above, so the panel does not
        ' stay visible.
        Panel15.Visible = False
        Panel15.Update()
    End Sub
    ''' <summary>
    ''' Lists the lines whose field 71 is the exact text "1", with the same columns and cells as
    ''' RadioButton9.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        ' Only the call that checks the button builds the list; the unchecking call just shows and
        ' hides Panel15.
        If RadioButton8.Checked = True Then
            UnvisibleMode()
            PictureBox22.Visible = True
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""
            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then

                        SatInt = Split(zeile, ",")

                        ' A line needs at least 74 fields for the reads below; a shorter one
                        ' throws and the Catch stops the listing.
                        If SatInt(71) = "1" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                ' The cell layout matches RadioButton9, so the ZNr column means
                                ' the same thing in every list that Button12 plays.
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next

                ' The count is set only on a complete pass; after an exception it stays "0" even
                ' if rows were added.
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ' Update repaints the list at once, before Panel15 is hidden at the end.
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()
    End Sub
    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        ' The unchecking call skips all of this and only flashes Panel15.
        If RadioButton12.Checked = True Then
            UnvisibleMode()
            PictureBox23.Visible = True
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then

                        SatInt = Split(zeile, ",")

                        ' These are four exact text matches; for example "3" passes, while "1",
                        ' "5" and " 2" do not.
                        If SatInt(71) = "0" Or SatInt(71) = "2" Or SatInt(71) = "3" Or SatInt(71) = "4" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                ' Same cells as the other lists: the time from field 30, then
                                ' Height, Distance, speed and the remaining raw fields, with ZNr
                                ' last.
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Set only after the loop completes; an exception caught below leaves it at "0".
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()

    End Sub
    ''' <summary>
    ''' Lists the lines whose field 77 is "4". PictureBox3.Update paints the marker before the loop
    ''' blocks painting.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        If RadioButton4.Checked = True Then
            UnvisibleMode()
            PictureBox3.Visible = True
            PictureBox3.Update()
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then

                        SatInt = Split(zeile, ",")

                        ' UCase leaves digits unchanged, so this is an exact match on "4". Field
                        ' 77 is the highest index read, so a line needs at least 78 fields or the
                        ' index throws and the Catch stops the listing.
                        If UCase(SatInt(77)) = "4" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                ' Same layout as the other lists, so Button12 finds ZNr at
                                ' SubItems(10) here too.
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Written only when every line has been handled without an exception.
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()
    End Sub
    ''' <summary>
    ''' Lists the lines whose field 77 is "3", with PictureBox7 as the marker; it is painted at once
    ''' through Update.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        If RadioButton5.Checked = True Then
            UnvisibleMode()
            PictureBox7.Visible = True
            PictureBox7.Update()
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then

                        SatInt = Split(zeile, ",")

                        ' This is an exact text match on "3", and a line with fewer than 78 fields
                        ' throws into the Catch.
                        If UCase(SatInt(77)) = "3" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Row count after a complete pass, for example 0 → "0" and 1234 → "1234".
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()

    End Sub
    ''' <summary>
    ''' Lists the lines whose field 77 is "2", with PictureBox20 as the marker.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        If RadioButton6.Checked = True Then
            UnvisibleMode()
            PictureBox20.Visible = True
            PictureBox20.Update()
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then

                        SatInt = Split(zeile, ",")

                        ' This is an exact text match on "2", and the same 78-field minimum
                        ' applies as in RadioButton4.
                        If UCase(SatInt(77)) = "2" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Count and repaint happen only after the whole pass.
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()
    End Sub
    ''' <summary>
    ''' Lists the lines whose field 77 is "1", with PictureBox21 as the marker.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        Panel15.Visible = True
        Panel15.Update()

        If RadioButton7.Checked = True Then
            UnvisibleMode()
            PictureBox21.Visible = True
            PictureBox21.Update()
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    If zeile <> "" Then
                        SatInt = Split(zeile, ",")
                        ' This is an exact text match on "1"; a shorter line ends the listing
                        ' through the Catch.
                        If UCase(SatInt(77)) = "1" Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))

                            End With
                        End If
                    End If
                Next
                ' Count and repaint happen after the loop, before Panel15 is hidden.
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        Panel15.Visible = False
        Panel15.Update()

    End Sub
    ''' <summary>
    ''' Lists the records flown in GPS-Atti: flightMode (field 73) is "2".
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        ListeDatensaetze(RadioButton10, PictureBox25, Function(SatInt) SatInt(73) = "2")
    End Sub
    ''' <summary>
    ''' Lists the records flown in Atti: flightMode (field 73) is "1".
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        ' Same shape as RadioButton10; only the wanted text differs.
        ListeDatensaetze(RadioButton11, PictureBox26, Function(SatInt) SatInt(73) = "1")
    End Sub
    ''' <summary>
    ''' Lists the records with a failure (field 31), by the rule of Label63_TextChanged: only "",
    ''' "0" and "00" count as no failure.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        ' Any other text passes, so " 0" or "000" is also listed. A line with fewer than 32 fields
        ' throws inside the lambda and ends the listing through the Catch.
        ListeDatensaetze(RadioButton13, PictureBox27, Function(SatInt) Not (SatInt(31) = "0" Or SatInt(31) = "" Or SatInt(31) = "00"))
    End Sub
    ''' <summary>
    ''' The listing of RadioButton9 for the records that pass the filter: when Auswahl is checked,
    ''' Bild is shown and ListView1 lists those records. Index 0, the header, is left out as in
    ''' RadioButton9.
    ''' </summary>
    Private Sub ListeDatensaetze(Auswahl As RadioButton, Bild As PictureBox, Filter As Func(Of String(), Boolean))
        ' Shown before the Checked test, so the unchecking call also flashes the panel, just as in
        ' the inline handlers.
        Panel15.Visible = True
        Panel15.Update()

        ' Auswahl is the button whose event fired, so only the call that checks it builds the
        ' list.
        If Auswahl.Checked = True Then
            UnvisibleMode()
            Bild.Visible = True
            ' Bild is painted at once because the loop below blocks ordinary painting.
            Bild.Update()
            Label377.Text = "0"
            With ListView1
                .Clear()
                .Columns.Add("Zeit", 50, HorizontalAlignment.Right)
                .Columns.Add("Height", 60, HorizontalAlignment.Center)
                .Columns.Add("Distance", 60, HorizontalAlignment.Center)
                .Columns.Add("Speed(km/h)", 70, HorizontalAlignment.Center)
                .Columns.Add("rem.Cap", 60, HorizontalAlignment.Center)
                .Columns.Add("Batt Temp", 60, HorizontalAlignment.Center)
                .Columns.Add("SATs", 60, HorizontalAlignment.Center)
                .Columns.Add("flightmode", 120, HorizontalAlignment.Left)
                .Columns.Add("Latitude", 120, HorizontalAlignment.Left)
                .Columns.Add("Longlatitude", 120, HorizontalAlignment.Left)
                .Columns.Add("ZNr", 0, HorizontalAlignment.Left)
            End With
            ' Val of an empty or non-numeric label gives 0, and the loop then adds no rows.
            Dim AnzDateien As Integer = Val(Label138.Text)
            Dim i As Integer = 0
            Dim zeile As String = ""

            Try
                Dim SatInt() As String
                ReDim SatInt(AnzDateien - 1)
                For i = 0 To AnzDateien - 1
                    zeile = LogZeilen(i)

                    ' Filter is called only on non-empty lines after index 0. It still assumes the
                    ' fields it reads exist, and any index error inside it is caught by the Catch
                    ' below.
                    If zeile <> "" And i > 0 Then
                        SatInt = Split(zeile, ",")
                        ' A True result adds the row; field 73 is the highest index read by the
                        ' cells, so lines need at least 74 fields.
                        If Filter(SatInt) Then
                            With ListView1
                                .View = View.Details
                                Dim LvItem As ListViewItem
                                ' The cell layout matches every inline handler, which keeps ZNr at
                                ' SubItems(10) for Button12.
                                LvItem = .Items.Add(SecToTime(Val(SatInt(30)) / 1000))
                                LvItem.SubItems.Add(SatInt(29))
                                LvItem.SubItems.Add(SatInt(27))
                                LvItem.SubItems.Add(Format((Val(SatInt(20)) * 60 * 60) / 1000, "00"))
                                LvItem.SubItems.Add(SatInt(42))
                                LvItem.SubItems.Add(SatInt(40))
                                LvItem.SubItems.Add(SatInt(4))
                                LvItem.SubItems.Add(SatInt(73))
                                LvItem.SubItems.Add(SatInt(3))
                                LvItem.SubItems.Add(SatInt(2))
                                LvItem.SubItems.Add(Format(i, "0000"))
                            End With
                        End If
                    End If
                Next
                ' Set only after a complete pass; an exception leaves "0".
                Label377.Text = Format(ListView1.Items.Count, "####0")
                ListView1.Update()
            Catch
            End Try
        End If
        ' Hidden on every path, whether or not Auswahl was checked.
        Panel15.Visible = False
        Panel15.Update()
    End Sub

    ''' <summary>
    ''' Steps through the rows of ListView1 and shows each row's record (ZNr, the index into
    ''' LogZeilen, is record ZNr + 1 of HScrollBar1), as Form1's list play does, and starts again
    ''' at the first row. A second click runs this handler nested inside the DoEvents below and
    ''' clears AnimationsFlag, so both runs end.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' A list of fewer than two rows is not played. Because this check comes before the toggle,
        ' such a click leaves AnimationsFlag and the button text unchanged.
        If ListView1.Items.Count < 2 Then Exit Sub
        Dim i As Integer
        Dim zaehler As Integer
        ' The toggle starts and stops playback: the first click sets the flag and enters the loop,
        ' and a later click clears it.
        AnimationsFlag = Not AnimationsFlag
        If AnimationsFlag = True Then Button12.Text = "Stop" Else Button12.Text = "Play"
        Try
            Do While AnimationsFlag = True
                ' Each pass walks every row from the top, and the Do loop then starts again at row
                ' 0 until the flag is cleared.
                For i = 0 To ListView1.Items.Count - 1
                    ListView1.Items(i).Selected = True
                    ListView1.Items(i).EnsureVisible()
                    ' SubItems(10) is the hidden ZNr cell, for example "0037" → 37 + 1 = 38. A
                    ' value outside HScrollBar1's Minimum to Maximum range throws
                    ' ArgumentOutOfRangeException, which lands in the Catch.
                    HScrollBar1.Value = Val(ListView1.Items(i).SubItems(10).Text) + 1
                    ' The 501 DoEvents calls form the pause between rows and keep the form
                    ' responsive. The pause length depends on how quickly pending messages are
                    ' handled rather than on a clock, and other handlers can run during it.
                    For zaehler = 0 To 500 Step 1
                        Application.DoEvents()
                    Next
                    ' Checked right after the pause, so a stop takes effect within one row; the Do
                    ' condition then ends the outer loop.
                    If AnimationsFlag = False Then Exit For
                Next
            Loop
        Catch ex As Exception
            ' E.g. another list was chosen while playing.
            MsgBox(ex.Message)
            ' Cleared so that the next click starts playback again instead of only turning a flag
            ' that is still set back off.
            AnimationsFlag = False
        End Try
        ' Reached by both the nested and the outer run, so the button reads Play once everything
        ' has stopped.
        Button12.Text = "Play"
    End Sub
End Class
