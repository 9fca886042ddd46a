' Runs a clock-driven hand-off from this form to one of sixteen slot timers, checked on each
' Timer5 tick. The text of one of two clock labels is compared with each slot label in turn:
' Label26 for the first four slots and Label10 for the remaining twelve. On the first match, the
' handler snapshots crawl1's three list boxes into text files at fixed paths. It then closes the
' overlay forms and passes control by enabling that slot's timer and switching Timer5 off. The
' files are always written before crawl1 is closed, because every value saved is read from
' crawl1's list boxes and labels. Each block opens its writers without append, so each file holds
' only the last snapshot.
Imports System.IO
Imports Microsoft.DirectX.AudioVideoPlayback
Imports WMPLib

Partial Public Class Songscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Schedule check that runs on every tick. Each If compares a clock label with one slot label.
    ''' On a match it saves the ticker list to datapos.txt and the two crawl position labels to
    ''' crawlposL1.txt and crawlposT1.txt. It then closes every overlay, enables that slot's own
    ''' timer and disables Timer5. The blocks are separate Ifs, not ElseIf, but each matching
    ''' block leaves the handler once Timer5 is disabled. So if one clock text equals several
    ''' slot labels in the same tick, only the first matching block runs and only its slot
    ''' timer is enabled.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick

        ' First slot of the Label26 group: a match with Label27 hands off to Timer8. The first
        ' four blocks test Label26 and the other twelve test Label10, so a match from both groups
        ' can happen on the same tick. When that happens, the Label26 block wins because it comes
        ' first.
        If Label26.Text = Label27.Text Then
            ' Closed before any file work, so this form is already gone if a later step in this
            ' block throws out of the handler.
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            ' The walk counter starts at -1, so the first pass selects index 0. Each pass selects
            ' index y + 1 and writes that item before advancing y.
            Dim y As Integer = -1
            ' Opened without append, so datapos.txt is truncated and rebuilt on every match. If
            ' the folder is missing, this constructor throws outside the Try, and the handler
            ' leaves with Timer5 still enabled.
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            ' Remembered so the list box can be put back on the item it showed before the walk
            ' moved the selection.
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' The Until test never ends this loop. When y reaches Count - 1, the next pass
                ' sets SelectedIndex to Count, ListBox rejects it with
                ' ArgumentOutOfRangeException, and the Catch becomes the exit. With three items,
                ' indexes 0, 1 and 2 are written, and index 3 throws while y is 2.
                Do Until y = crawl1.ListBox1.Items.Count
                    ' The walk reads each item by selecting it, because the write uses
                    ' SelectedItem rather than Items(index). This moves the visible selection and
                    ' raises SelectedIndexChanged once per item.
                    crawl1.ListBox1.SelectedIndex = y + 1
                    ' SelectedItem is an Object, so WriteLine writes its ToString text, one line
                    ' per item.
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                ' Closing flushes the buffered lines to disk, and the walk always ends in this
                ' Catch, so this is where datapos.txt is committed. An empty list throws on the
                ' first pass at index 0, which leaves the file created but empty.
                datastoreL.Close()
                ' Puts back the selection saved before the walk. If nothing was selected, the
                ' saved value is -1, which clears the selection again.
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            ' Both position lists are rebuilt to hold exactly one entry each: the current text of
            ' Label18 and of Label19. As a result, crawlposL1.txt and crawlposT1.txt each get that
            ' single line.
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            ' The same select-and-write walk as above. With the one entry, it writes index 0 and
            ' throws on index 1.
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            ' Read after the Clear and Add above, so it holds the selection left by rebuilding the
            ' list, not any earlier choice.
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                ' This Catch is the only place this writer is closed, so crawlposL1.txt is flushed
                ' here when the walk throws past its single entry.
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' Runs after the restore and selects the single entry. The string "0" becomes the
            ' integer 0 through Visual Basic's implicit conversion.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            ' Also truncating, so crawlposT1.txt always ends up with just Label19's text from this
            ' tick.
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                ' Commits crawlposT1.txt, following the same exception-ended pattern as the other
                ' two writers.
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            ' Index 0 is valid only because the Add above guarantees ListBox3 one entry. On an
            ' empty list, this assignment would throw outside any Try.
            crawl1.ListBox3.SelectedIndex = "0"
            ' The overlays close only after all three files are written, so the saves read
            ' crawl1's list boxes and labels while crawl1 is still open.
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer8 is paired with Label27. When slots are added or reordered, the If condition
            ' and the timer enabled here must change together.
            Timer8.Enabled = True
            ' Without this, later ticks would repeat the save and close while the clock text still
            ' equals Label27, and would re-enable Timer8 each time. Timer5 stays off until
            ' something enables it again.
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Second Label26 slot: Label28 hands off to Timer9. The body copies the Label27 block, so
        ' any change to the save or close steps has to be repeated in all sixteen blocks.
        If Label26.Text = Label28.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            ' Truncating again, so whichever slot matched, datapos.txt holds the ticker list as it
            ' stood on this tick.
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' The walk again ends on the out-of-range selection, not on the Until test.
                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                ' As in the first block, the lines reach datapos.txt only when this Close runs.
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            ' Label18 and Label19 are read at the moment of the match, so the saved positions are
            ' whatever crawl1 shows on this tick.
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' Selects the only entry once the file has been written.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            ' Relies on ListBox3 holding exactly the one entry added above.
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer9 is this slot's timer. It is enabled before Timer5 is switched off, but
            ' nothing between the two lines lets it tick first.
            Timer9.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Third Label26 slot: Label29 hands off to Timer10.
        If Label26.Text = Label29.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' Example: with a single ticker item, y goes from -1 to 0. The second pass sets
                ' index 1, which throws, so datapos.txt gets exactly one line.
                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                ' An exception thrown by WriteLine itself would also land here, closing the file
                ' with whatever lines were written before it.
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                ' ListBox2 holds one entry at this point, so the loop runs one writing pass before
                ' the selection throws.
                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            ' Leaves the one time-position entry selected as crawl1 closes.
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer10 is paired with Label29.
            Timer10.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Last Label26 slot: Label30 hands off to Timer11. The timer numbers jump from 11 to 14
        ' where the Label10 group begins.
        If Label26.Text = Label30.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' The ticker snapshot is taken the same way for every slot, so the choice of slot
                ' changes only which timer runs next.
                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            ' Each block declares its own writers inside its If, so the names repeat without
            ' clashing across blocks.
            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer11 is paired with Label30.
            Timer11.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' First Label10 slot: Label35 hands off to Timer14. This group lists Label35 down to
        ' Label31 and then Label2 up to Label8, paired in that order with Timer14 to Timer18 and
        ' Timer20 to Timer26.
        If Label10.Text = Label35.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' If crawl1's ticker list is empty, the first pass throws at index 0, and
                ' datapos.txt is rewritten empty.
                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            ' This selection is captured after the list was refilled, so the restore below cannot
            ' bring back a choice made before this tick.
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer14 is paired with Label35.
            Timer14.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label34 slot, handed to Timer15.
        If Label10.Text = Label34.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                ' Example: with five ticker items, indexes 0 to 4 are written, and index 5 ends
                ' the walk while y is 4.
                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer15 is paired with Label34.
            Timer15.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label33 slot, handed to Timer16.
        If Label10.Text = Label33.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            ' Label19 feeds ListBox3, and so crawlposT1.txt, in every block. Label18 likewise
            ' always feeds crawlposL1.txt.
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer16 is paired with Label33.
            Timer16.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label32 slot, handed to Timer17.
        If Label10.Text = Label32.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' Setting the index after the restore means the restored value is overwritten at once,
            ' leaving index 0 selected.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer17 is paired with Label32.
            Timer17.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label31 slot, handed to Timer18. Timer19 is not enabled by any block here.
        If Label10.Text = Label31.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' ListBox2 ends with its one entry selected, as in every other block.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer18 is paired with Label31.
            Timer18.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label2 slot, handed to Timer20. Label2 through Label8 follow in ascending order with
        ' Timer20 through Timer26.
        If Label10.Text = Label2.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer20 is paired with Label2.
            Timer20.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label3 slot, handed to Timer21.
        If Label10.Text = Label3.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' The lone entry is selected again after the file is saved.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer21 is paired with Label3.
            Timer21.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label4 slot, handed to Timer22.
        If Label10.Text = Label4.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            ' Here the selection is read before the writer is opened, the reverse of the other
            ' blocks. Neither step affects the other, so the outcome is the same.
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer22 is paired with Label4.
            Timer22.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label5 slot, handed to Timer23.
        If Label10.Text = Label5.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer23 is paired with Label5.
            Timer23.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label6 slot, handed to Timer24.
        If Label10.Text = Label6.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            ' Leaves ListBox2 on its one entry, as every block does.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer24 is paired with Label6.
            Timer24.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Label7 slot, handed to Timer25.
        If Label10.Text = Label7.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer25 is paired with Label7.
            Timer25.Enabled = True
            Timer5.Enabled = False
            Exit Sub
        End If
        ' Last slot: Label8 hands off to Timer26. It is checked only after every earlier
        ' comparison has failed on this tick.
        If Label10.Text = Label8.Text Then
            SongTitleband.Close()
            Dim datastoreL As StreamWriter

            Dim y As Integer = -1
            datastoreL = New StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selectedL As Integer = crawl1.ListBox1.SelectedIndex
            Try

                Do Until y = crawl1.ListBox1.Items.Count
                    crawl1.ListBox1.SelectedIndex = y + 1
                    datastoreL.WriteLine(crawl1.ListBox1.SelectedItem)

                    y = (y + 1)
                Loop

            Catch ex As Exception
                datastoreL.Close()
                crawl1.ListBox1.SelectedIndex = selectedL
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            ' The positions saved here come from Label18 and Label19 at the moment of this final
            ' match, like every other slot.
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)
            Dim xL As Integer = -1

            Dim crawlstoreL1 As StreamWriter
            crawlstoreL1 = New StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try

                Do Until xL = crawl1.ListBox2.Items.Count
                    crawl1.ListBox2.SelectedIndex = xL + 1
                    crawlstoreL1.WriteLine(crawl1.ListBox2.SelectedItem)

                    xL = (xL + 1)
                Loop

            Catch ex As Exception
                crawlstoreL1.Close()
                crawl1.ListBox2.SelectedIndex = selected1

            End Try
            crawl1.ListBox2.SelectedIndex = "0"
            Dim xT As Integer = -1

            Dim crawlstoreT1 As StreamWriter
            crawlstoreT1 = New StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try

                Do Until xT = crawl1.ListBox3.Items.Count
                    crawl1.ListBox3.SelectedIndex = xT + 1
                    crawlstoreT1.WriteLine(crawl1.ListBox3.SelectedItem)

                    xT = (xT + 1)
                Loop

            Catch ex As Exception
                crawlstoreT1.Close()
                crawl1.ListBox3.SelectedIndex = selected2

            End Try
            crawl1.ListBox3.SelectedIndex = "0"
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            spotad1.Close()
            Scoreboard.Close()
            ChLogo.Close()
            ' Timer26 is paired with Label8.
            Timer26.Enabled = True
            ' This block has no Exit Sub, and none is needed because the handler ends right after
            ' it.
            Timer5.Enabled = False
        End If
    End Sub
End Class
