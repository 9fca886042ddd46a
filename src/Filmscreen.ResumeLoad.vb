' Loads one folder's fourteen text files into fourteen list boxes from a timer tick, then hands
' control on. Each Timer7 tick first places the form horizontally from ListBox47, writes the
' form's name to PlayControl and starts Timer12. The two-digit value in Label10 picks one folder,
' DateN under D:\channelHD\Filmlist. That folder's seven Playlist files and seven filmname files
' are appended line by line to fixed list boxes. A block that matches switches Timer7 off before
' reading and switches Timer6 on only after the last file is read. At the end of every tick, a
' "-1" in ListBox4 closes Titleband and this form and starts Songscreen's timers.
Imports System.IO

Partial Public Class Filmscreen
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on the UI thread each time Timer7 fires. The first four statements run on every tick. A
	''' load block runs at most once per enabling of Timer7, because each block switches the timer
	''' off. All fourteen reads in a block are synchronous inside one tick, so the form neither
	''' repaints nor takes input until the chosen block has finished.
	''' </summary>
	Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
		' Assigning a string to the Integer Left property relies on VB's implicit conversion. If
		' ListBox47's selected text is "120", the form's left edge moves to x = 120 pixels. Empty
		' or non-numeric text raises InvalidCastException here, before anything else in the tick
		' runs, so no lists load on that tick.
		Me.Left = ListBox47.Text
		' PlayControl is used through its type name, so this goes to VB's default instance of that
		' form. The label is rewritten with this form's Name property on every tick, including
		' ticks where nothing loads.
		PlayControl.Label1.Text = Me.Name
		' Makes PictureBox5 on PlayControl's default instance visible on every tick. After the
		' first tick this changes nothing visible, because the value is already True.
		PlayControl.PictureBox5.Visible = True
		' Starts Timer12 on each tick. On a WinForms timer, setting Enabled to True while it is
		' already running leaves it running and does not restart its interval.
		Timer12.Enabled = True
		' A ListBox's Text is the text of its selected item, so this test is true when nothing is
		' selected or when the selected item itself is blank.
		If ListBox6.Text = "" Then
			' Add appends at the end of the list. If ListBox6 already holds items but none is
			' selected, "00" goes after them rather than becoming the first entry.
			ListBox6.Items.Add("00")
			' The string "0" is converted implicitly to the index 0. With a list that was empty
			' before the Add, this selects "00", so ListBox6.Text reads "00" from then on and this
			' branch is skipped on later ticks. With earlier items present, index 0 selects the
			' first of those items instead of "00".
			ListBox6.SelectedIndex = "0"
			' Switching Timer7 off here does not leave the handler. The Label10 tests and the
			' ListBox4 test below still run once on this same tick. If none of them matches now,
			' this handler has nothing that turns Timer7 back on, so no load happens through
			' Timer7 on a later tick.
			Timer7.Enabled = False
		End If
		' Label10 is matched by exact string, zero-padded to two digits, from "01" to "31". A
		' value of "1" or "01 " matches no block. The blocks use separate Ifs, not ElseIf, but one
		' text can equal only one literal, so at most one block runs per tick. When nothing
		' matches and Timer7 is still on, the next tick tests Label10 again.
		If Label10.Text = "01" Then
			Timer7.Enabled = False
			' The label value "01" maps to the folder Date1, not Date01. For "01" to "09", the
			' folder number drops the leading zero that the label keeps. Playlist1 goes to
			' ListBox1.
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist1.txt")
			' Peek returns -1 only at end of stream, so the loop reads every line. A file "a", CR
			' LF, "b", CR LF adds exactly two items, "a" and "b". The final line break does not
			' produce a trailing empty item. A blank line in the middle of a file becomes an
			' empty-string item, and an empty file adds nothing.
			While reader1.Peek <> -1
				' Items are appended without clearing the list first. Whatever a list box held
				' before this tick stays ahead of the new lines. Nothing here checks that a
				' Playlist file and its matching filmname file have the same number of lines; each
				' list box simply receives its own file's lines in file order.
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			' Each reader is closed before the next one opens, so on the normal path only one file
			' in the folder is held open at a time.
			reader1.Close()
			' When a file or the DateN folder is absent, the constructor throws
			' FileNotFoundException or DirectoryNotFoundException. The exception leaves this
			' handler with the lists read so far kept and Timer6 not started. Timer7 was switched
			' off at the start of the block, so the files are not read and appended a second time.
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			' From the second pair on, the targets follow a fixed pattern: PlaylistN goes to
			' ListBox(2N+4) and filmnameN goes to ListBox(2N+3). For N = 2 that gives ListBox8
			' here and ListBox7 for filmname2. Only pair 1 breaks the pattern, with ListBox1 and
			' ListBox2.
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			' filmname2 goes to ListBox7, which is 2×2+3 by the pattern above.
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			' Playlist3 goes to ListBox10, which is 2×3+4.
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			' filmname3 goes to ListBox9, one below its Playlist list box, which is the same
			' offset as in every pair after the first.
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			' Playlist4 goes to ListBox12.
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			' filmname4 goes to ListBox11.
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			' Playlist5 goes to ListBox14.
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			' filmname5 goes to ListBox13.
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			' Playlist6 goes to ListBox16.
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			' filmname6 goes to ListBox15.
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			' Playlist7 goes to ListBox18. That is 2×7+4, the highest-numbered target in the
			' sequence.
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			' filmname7 goes to ListBox17. This is the last of the fourteen reads, and every other
			' block repeats the same order with a different folder.
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date1\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled only after all fourteen files have been read and closed without
			' error. By its first tick, every list box has its lines for the chosen folder.
			Timer6.Enabled = True
			' Timer7 has been off since the start of this block, so this leaves it off. Together
			' with the line above, the timing chain has passed from Timer7 to Timer6.
			Timer7.Enabled = False
		End If
		' Label10 "02" selects the Date2 folder. The fourteen files and their target list boxes
		' are the same as in the "01" block, so later code finds the same kind of data in the same
		' list boxes whichever value chose the folder.
		If Label10.Text = "02" Then
			Timer7.Enabled = False
			' Playlist1 of Date2 goes to ListBox1, after any items already there from earlier
			' loads.
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date2\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts only once Date2's filmname7 has been read into ListBox17.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "03" selects Date3. For example, Date3's Playlist4 goes to ListBox12 and its filmname4
		' to ListBox11, exactly as in the first block.
		If Label10.Text = "03" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date3\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled only when the whole Date3 block completes.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "04" selects Date4. The first action of the block, switching Timer7 off, comes before
		' any file is opened.
		If Label10.Text = "04" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date4\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Hands over to Timer6 after the Date4 lists are filled.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "05" selects Date5. Its Playlist5 goes to ListBox14 and its filmname5 to ListBox13.
		If Label10.Text = "05" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date5\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after Date5's fourteenth file.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "06" selects Date6, using the same fourteen file names under that folder.
		If Label10.Text = "06" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date6\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled once every Date6 file has been appended.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "07" selects Date7. Its Playlist7 goes to ListBox18 and its filmname7 to ListBox17, the
		' last pair read.
		If Label10.Text = "07" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date7\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date7 load completes.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "08" selects Date8. The label keeps the leading zero while the folder name drops it, as
		' in every value below 10.
		If Label10.Text = "08" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date8\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after Date8's lists are filled.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "09" selects Date9. This is the last value whose label text and folder number differ by
		' a leading zero.
		If Label10.Text = "09" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date9\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after the Date9 files have all been read.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' From "10" on, the label text and the folder number have the same digits: "10" selects
		' Date10. A label of "10" cannot match the "01" block, because the comparisons are
		' whole-string, not prefix.
		If Label10.Text = "10" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date10\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after Date10's fourteen reads.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "11" selects Date11. Its Playlist2 goes to ListBox8 and its filmname2 to ListBox7.
		If Label10.Text = "11" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date11\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled once Date11 is fully loaded.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "12" selects Date12. Its Playlist4 goes to ListBox12, so in this block the folder number
		' and that target list box number happen to match.
		If Label10.Text = "12" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date12\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date12 block.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "13" selects Date13. As with every block, its lines are added after whatever the list
		' boxes already held.
		If Label10.Text = "13" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date13\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts when Date13's last file has been closed.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "14" selects Date14. Its Playlist6 goes to ListBox16 and its filmname6 to ListBox15.
		If Label10.Text = "14" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date14\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date14 completes.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "15" selects Date15, with the same read order: Playlist before filmname in each of the
		' seven pairs.
		If Label10.Text = "15" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date15\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date15 load.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "16" selects Date16. Its Playlist3 goes to ListBox10 and its filmname3 to ListBox9.
		If Label10.Text = "16" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date16\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date16's final read.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "17" selects Date17. The fourteen readers here are local to this If block, so their
		' names can repeat those in the other blocks.
		If Label10.Text = "17" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date17\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts when Date17 is loaded.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "18" selects Date18. Its Playlist1 goes to ListBox1 and its filmname1 to ListBox2, the
		' only pair outside the 2N+4 and 2N+3 pattern.
		If Label10.Text = "18" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date18\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date18.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "19" selects Date19. Its Playlist5 goes to ListBox14.
		If Label10.Text = "19" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date19\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after all Date19 files are read.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "20" selects Date20. The folder name is the label value with no change.
		If Label10.Text = "20" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date20\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled once Date20's lists are filled.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "21" selects Date21. Its filmname7 goes last into ListBox17.
		If Label10.Text = "21" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date21\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date21 block.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "22" selects Date22. Its Playlist6 goes to ListBox16.
		If Label10.Text = "22" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date22\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date22's fourteenth file.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "23" selects Date23. Its filmname4 goes to ListBox11.
		If Label10.Text = "23" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date23\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts when Date23 is loaded.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "24" selects Date24. Its Playlist2 goes to ListBox8, which is 2×2+4.
		If Label10.Text = "24" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date24\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date24.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "25" selects Date25. Its filmname3 goes to ListBox9.
		If Label10.Text = "25" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date25\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date25 block.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "26" selects Date26. Its Playlist7 goes to ListBox18.
		If Label10.Text = "26" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date26\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled once Date26 has been read.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "27" selects Date27. Its Playlist4 goes to ListBox12 and its filmname4 to ListBox11.
		If Label10.Text = "27" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date27\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after Date27.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "28" selects Date28. Like every block, it reads synchronously within this one tick.
		If Label10.Text = "28" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date28\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled after Date28's last file.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "29" selects Date29. The choice comes only from Label10's text; the system clock plays
		' no part here.
		If Label10.Text = "29" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date29\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after the Date29 load.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "30" selects Date30. Its filmname6 goes to ListBox15.
		If Label10.Text = "30" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date30\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 is enabled once Date30 is complete.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' "31" is the highest value tested and selects Date31. Any Label10 text outside "01" to
		' "31" loads nothing, and Timer7 then stays as it was left above.
		If Label10.Text = "31" Then
			Timer7.Enabled = False
			Dim reader1 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist1.txt")
			While reader1.Peek <> -1
				ListBox1.Items.Add(reader1.ReadLine())
			End While
			reader1.Close()
			Dim reader2 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname1.txt")
			While reader2.Peek <> -1
				ListBox2.Items.Add(reader2.ReadLine())
			End While
			reader2.Close()
			Dim reader3 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist2.txt")
			While reader3.Peek <> -1
				ListBox8.Items.Add(reader3.ReadLine())
			End While
			reader3.Close()
			Dim reader4 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname2.txt")
			While reader4.Peek <> -1
				ListBox7.Items.Add(reader4.ReadLine())
			End While
			reader4.Close()
			Dim reader5 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist3.txt")
			While reader5.Peek <> -1
				ListBox10.Items.Add(reader5.ReadLine())
			End While
			reader5.Close()
			Dim reader6 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname3.txt")
			While reader6.Peek <> -1
				ListBox9.Items.Add(reader6.ReadLine())
			End While
			reader6.Close()
			Dim reader7 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist4.txt")
			While reader7.Peek <> -1
				ListBox12.Items.Add(reader7.ReadLine())
			End While
			reader7.Close()
			Dim reader8 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname4.txt")
			While reader8.Peek <> -1
				ListBox11.Items.Add(reader8.ReadLine())
			End While
			reader8.Close()
			Dim reader9 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist5.txt")
			While reader9.Peek <> -1
				ListBox14.Items.Add(reader9.ReadLine())
			End While
			reader9.Close()
			Dim reader10 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname5.txt")
			While reader10.Peek <> -1
				ListBox13.Items.Add(reader10.ReadLine())
			End While
			reader10.Close()
			Dim reader11 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist6.txt")
			While reader11.Peek <> -1
				ListBox16.Items.Add(reader11.ReadLine())
			End While
			reader11.Close()
			Dim reader12 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname6.txt")
			While reader12.Peek <> -1
				ListBox15.Items.Add(reader12.ReadLine())
			End While
			reader12.Close()
			Dim reader13 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\Playlist7.txt")
			While reader13.Peek <> -1
				ListBox18.Items.Add(reader13.ReadLine())
			End While
			reader13.Close()
			Dim reader14 As New System.IO.StreamReader("D:\channelHD\Filmlist\Date31\filmname7.txt")
			While reader14.Peek <> -1
				ListBox17.Items.Add(reader14.ReadLine())
			End While
			reader14.Close()
			' Timer6 starts after Date31's fourteen reads. This is the last place in the handler
			' that enables it.
			Timer6.Enabled = True
			Timer7.Enabled = False
		End If
		' This test runs on every tick, whether or not a load block ran. If a block filled the
		' lists on this same tick and ListBox4 shows "-1", the form still closes right after the
		' load. ListBox4.Text is the selected item's text, so "-1" must be an item that is
		' currently selected.
		If ListBox4.Text = "-1" Then
			' Titleband is used through VB's default form instance and is closed before Songscreen
			' is shown.
			Titleband.Close()
			' Show is non-modal and returns at once, so the lines after it run while Songscreen is
			' already on screen.
			Songscreen.Show()
			' This is Songscreen's own Timer7, a different control from this form's Timer7 used
			' above.
			Songscreen.Timer7.Enabled = True
			' Starts Songscreen's Timer13 alongside its Timer7, so both of that form's timers are
			' running once this handler finishes.
			Songscreen.Timer13.Enabled = True
			' This form's Timer13 is switched off before the form closes.
			Timer13.Enabled = False
			' Closing the form is the handler's last statement, so nothing else in this handler
			' runs after it.
			Me.Close()
		End If
	End Sub
End Class
