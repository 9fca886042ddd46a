' Saves the crawl lists to text files and hands off to the next timed segment when a cue label
' matches, all from one tick handler on the Filmscreen form. Each Timer5 tick compares Label26
' with four cue labels and then Label55 with four more. The first pair with equal text runs a
' fixed sequence. It closes Titleband, writes crawl1's ListBox1 to datapos.txt, and resets
' ListBox2 and ListBox3 to one entry each before writing them to crawlposL1.txt and
' crawlposT1.txt. It then closes the overlay forms, enables the timer tied to that cue, and
' disables Timer5. All eight blocks share the same files and forms, so a later cue overwrites what
' an earlier one wrote.
Imports WMPLib
Imports System.IO
Imports System.Management
Imports System.Data.OleDb
Imports System.Media
Partial Public Class Filmscreen
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Cue-to-timer mapping, in test order: Label27 starts Timer8, Label28 Timer9, Label29 Timer10,
    ''' Label30 Timer11, Label35 Timer14, Label34 Timer15, Label33 Timer16, and Label31 starts
    ''' Timer18 after Label32 starts Timer17. Except for that timer, every block body is identical,
    ''' so a change to the save or close steps must be made in all eight.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        ' Each cue is a plain text equality, so the cue label must use exactly the same format as
        ' Label26. A tick must also fall while the two are equal, or the cue is missed. The checks
        ' are separate Ifs, not ElseIf, but each matching block leaves the Sub, so only the first
        ' matching cue runs in a tick and only one next-segment timer is enabled.
        If Label26.Text = Label27.Text Then
            ' Titleband is closed first; none of the saving steps below read it, so its position
            ' in the sequence only affects when it leaves the screen.
            Titleband.Close()
          
            ' The index starts at -1 so that the first pass selects item 0. The counter always
            ' trails the selected index by one.
            Dim i As Integer = -1
            ' This StreamWriter constructor overwrites an existing file rather than appending.
            ' datapos.txt therefore holds only the ListBox1 contents written at this cue, and an
            ' empty list leaves it empty.
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            ' Walking the list moves the selection, so the selection in place before the walk is
            ' kept here for the Catch to put back.
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                ' The loop is ended by the Catch, not by its Until test. With 3 items, passes
                ' select 0, 1 and 2, and i reaches 2. Because 2 is not 3, the next pass sets
                ' SelectedIndex to 3, and ListBox throws ArgumentOutOfRangeException for an index
                ' equal to Count. With 0 items the very first assignment of 0 throws, so nothing
                ' is written.
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    ' Each selected item is written as its string form, one line per item, in list
                    ' order.
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                ' Closing the writer here flushes its buffered lines to datapos.txt and releases
                ' the file. The Catch is the only place the writer is closed, so the file's
                ' contents depend on the loop ending through the exception above.
                sr.Close()
                ' Puts back the selection saved before the walk, so ListBox1 looks the same
                ' afterwards as before the save.
                crawl1.ListBox1.SelectedIndex = selected
            End Try

            ' ListBox2 and ListBox3 are emptied and given one entry each, from Label18 and
            ' Label19. Each crawl position file written below therefore gets exactly one line: the
            ' first pass writes index 0, and the second pass throws at index 1.
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            ' After Clear and a single Add, ListBox2 has no selection, so this reads -1. The Catch
            ' then restores "no selection" before the assignment after the Try selects the single
            ' entry.
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                ' This uses the same exception-ended walk as ListBox1. With one item, x goes from
                ' -1 to 0 and the next assignment of index 1 throws.
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' The string "0" is converted implicitly to the Integer 0, which the language permits
            ' only with Option Strict Off. This leaves the single Label18 entry selected once the
            ' file is written.
            crawl1.ListBox2.SelectedIndex = "0"

            Dim y As Integer = -1
            ' crawlposT1.txt is overwritten in the same way, with the one ListBox3 entry taken
            ' from Label19.
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            ' Leaves ListBox3's only entry selected, matching ListBox2.
            crawl1.ListBox3.SelectedIndex = "0"

            ' crawl1 is closed only after all three files have been written, because every write
            ' above reads its list boxes and labels. The other overlay forms and the clock and
            ' logo forms are closed after it, in this fixed order, in every block.
            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()


            ' Timer8 belongs to the Label27 cue only. Each block enables a different timer, and
            ' that timer is the only thing that sets the cues apart.
            Timer8.Enabled = True

            ' Stops this timer so the same cue is not matched again on the next tick while the
            ' labels still hold equal text. A repeat match would rewrite the files and re-enable
            ' Timer8. The Exit Sub after it ends the current call, so the remaining If tests below
            ' do not run.
            Timer5.Enabled = False
            Exit Sub
        End If

        ' This is the second Label26 cue. It is tested only if Label27 did not match, and runs the
        ' same save-and-close steps before starting Timer9.
        If Label26.Text = Label28.Text Then
            Titleband.Close()
          
            Dim i As Integer = -1
            ' This writes to the same datapos.txt as the first block, so whichever cue fires last
            ' decides the file's contents.
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' Selects the single Label18 entry, as in the first block.
            crawl1.ListBox2.SelectedIndex = "0"

            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()

            ' Timer9 is the only step in this block that differs from the first.
            Timer9.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' This is the third Label26 cue, compared against Label29; it leads to Timer10.
        If Label26.Text = Label29.Text Then
            Titleband.Close()
         
            Dim i As Integer = -1
            ' The ListBox1 walk is exception-ended as before. An empty ListBox1 leaves datapos.txt
            ' truncated to nothing.
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' The implicit "0" to 0 conversion selects ListBox2's only entry.
            crawl1.ListBox2.SelectedIndex = "0"

            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()
            ' Timer10 is enabled before Timer5 is disabled, as in every block.
            Timer10.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' This is the last Label26 cue, compared against Label30; it leads to Timer11.
        If Label26.Text = Label30.Text Then
            Titleband.Close()
         
            Dim i As Integer = -1
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' Re-selects the one entry in ListBox2 after the Catch has restored -1.
            crawl1.ListBox2.SelectedIndex = "0"

            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()
            ' Timer11 is tied to the Label30 cue only.
            Timer11.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' From here on the cues compare Label55 rather than Label26, testing Label35 down to
        ' Label31. If a Label26 cue and a Label55 cue match in the same tick, only the Label26 one
        ' runs, because its block exits first.
        If Label55.Text = Label35.Text Then
            Titleband.Close()
          
            Dim i As Integer = -1
            ' This overwrites datapos.txt the same way the Label26 cues do, so both groups share
            ' one output file.
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' Selects the single Label18 entry before ListBox3 is written.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()

            ' Timer14 goes with the Label35 cue.
            Timer14.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' This second Label55 cue is compared against Label34 and leads to Timer15.
        If Label55.Text = Label34.Text Then
            Titleband.Close()
         
            Dim i As Integer = -1
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' The single ListBox2 entry is selected as in the other blocks.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()

            ' Timer15 is the only difference between this block and the one before it.
            Timer15.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' This third Label55 cue is compared against Label33 and leads to Timer16.
        If Label55.Text = Label33.Text Then
            Titleband.Close()
            
            Dim i As Integer = -1
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' The implicit string-to-Integer conversion selects index 0 again.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()

            ' Timer16 belongs to the Label33 cue.
            Timer16.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If

        ' This fourth Label55 cue is compared against Label32 and leads to Timer17.
        If Label55.Text = Label32.Text Then
            Titleband.Close()
          
            Dim i As Integer = -1
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' Selects the single ListBox2 entry after its file is written.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()


            ' Timer17 is enabled before Timer5 is stopped, as in every block.
            Timer17.Enabled = True

            Timer5.Enabled = False
            Exit Sub
        End If


        ' This is the last check in the tick. It is reached only when no earlier block matched,
        ' since each matching block leaves the Sub.
        If Label55.Text = Label31.Text Then
            ' Titleband is closed first here too; the steps below match the other cues.
            Titleband.Close()
          
            Dim i As Integer = -1
            Dim sr As New System.IO.StreamWriter("D:\channelHD\data\datapos.txt")
            Dim selected As Integer = crawl1.ListBox1.SelectedIndex
            Try
                Do Until i = crawl1.ListBox1.Items.Count()
                    crawl1.ListBox1.SelectedIndex = i + 1
                    sr.WriteLine(crawl1.ListBox1.SelectedItem)
                    i = i + 1
                Loop

            Catch ex As Exception
                sr.Close()
                crawl1.ListBox1.SelectedIndex = selected
            End Try
            crawl1.ListBox2.Items.Clear()
            crawl1.ListBox3.Items.Clear()
            crawl1.ListBox2.Items.Add(crawl1.Label18.Text)
            crawl1.ListBox3.Items.Add(crawl1.Label19.Text)

            Dim x As Integer = -1
            Dim sr1 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposL1.txt")
            Dim selected1 As Integer = crawl1.ListBox2.SelectedIndex
            Try
                Do Until x = crawl1.ListBox2.Items.Count()
                    crawl1.ListBox2.SelectedIndex = x + 1
                    sr1.WriteLine(crawl1.ListBox2.SelectedItem)
                    x = x + 1
                Loop

            Catch ex As Exception
                sr1.Close()
                crawl1.ListBox2.SelectedIndex = selected1
            End Try
            ' ListBox2's one entry is selected, as in every block.
            crawl1.ListBox2.SelectedIndex = "0"
            Dim y As Integer = -1
            Dim sr2 As New System.IO.StreamWriter("D:\channelHD\crawlpos\crawlposT1.txt")
            Dim selected2 As Integer = crawl1.ListBox3.SelectedIndex
            Try
                Do Until y = crawl1.ListBox3.Items.Count()
                    crawl1.ListBox3.SelectedIndex = y + 1
                    sr2.WriteLine(crawl1.ListBox3.SelectedItem)
                    y = y + 1
                Loop
            Catch ex As Exception
                sr2.Close()
                crawl1.ListBox3.SelectedIndex = selected2
            End Try

            crawl1.ListBox3.SelectedIndex = "0"

            crawl1.Close()
            crawl3.Close()
            crawl2.Close()
            crawl4.Close()
            clockDigital.Close()
            ChLogo.Close()

            ' Timer18 is the next-segment timer for the Label31 cue.
            Timer18.Enabled = True
            ' Stopping Timer5 keeps the Label31 match from firing again on later ticks. No Exit
            ' Sub is needed because End Sub follows directly.
            Timer5.Enabled = False
        End If

    End Sub
End Class
