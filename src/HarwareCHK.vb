' Reads hardware identifiers through WMI queries and gates access behind three checks that run as
' a chain of timers. On load the form fills ListBox1 from a text file, and Timer1 then moves the
' form horizontally to the selected line's value. Timer2, Timer3 and Timer4 each compare one text
' box against a fixed value. Each tick disables its own timer, and only a match enables the next
' one, so the checks run in order and stop at the first mismatch. Passing the last check shows
' frmmain1.
Imports System.Management
Public Class HarwareCHK
    Friend Function GetProcessorId() As String
        Dim returnValue As String = String.Empty
        Dim query As New SelectQuery("Win32_processor")
        Dim search As New ManagementObjectSearcher(query)
        Dim info As ManagementObject
        ' Each instance overwrites the result, so with several processors the last one enumerated
        ' wins, and with none the empty string is returned.
        For Each info In search.Get()
            returnValue = info("processorId").ToString()
        Next
        Return returnValue
    End Function


    Friend Function GetMACAddress() As String
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MacAddress As String = String.Empty
        For Each mo As ManagementObject In moc

            ' Once an address is found, later adapters are skipped, so the first IP-enabled
            ' adapter's address is kept.
            If (MacAddress.Equals(String.Empty)) Then
                If CBool(mo("IPEnabled")) Then MacAddress = mo("MacAddress").ToString()
                mo.Dispose()
            End If
            ' Strips the separators, e.g. "AA:BB:CC:DD:EE:FF" becomes "AABBCCDDEEFF".
            MacAddress = MacAddress.Replace(":", String.Empty)
        Next
        Return MacAddress
    End Function

    Friend Function GetVolumeSerial(Optional ByVal strDriveLetter As String = "C") As String
        ' A colon is appended to form the WMI key, so the default "C" selects device "C:".
        Dim disk As ManagementObject = New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
        disk.Get()
        Return disk("VolumeSerialNumber").ToString()
    End Function
    Friend Function GetMotherBoardID() As String
        Dim serial As String = String.Empty
        Dim query As New SelectQuery("Win32_BaseBoard")
        Dim search As New ManagementObjectSearcher(query)
        Dim info As ManagementObject
        ' As with the processor query, the last board enumerated wins, and the result is empty if
        ' there is none.
        For Each info In search.Get()
            serial = info("SerialNumber").ToString()
        Next
        Return serial
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub HarwareCHK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim streadr As New IO.StreamReader("D:\channelHD\ViedeoscreenPosition\VscreenPos.txt")
        While streadr.Peek > -1
            ListBox1.Items.Add((streadr.ReadLine()))
        End While
        streadr.Close()
        ' The file needs at least one line, since this selection makes the first line
        ' ListBox1.Text for Timer1.
        ListBox1.SelectedIndex = "0"
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The selected line must parse as an integer, or the conversion throws; disabling the
        ' timer afterwards makes the move happen only once.
        Me.Left = CType(ListBox1.Text, Integer)

        Timer1.Enabled = False
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Timer2 is disabled in both branches, so the message box does not repeat on every tick.
        If TextBox1.Text = "4049-6474-8402-9448-5905-0981-33" Then
            Timer3.Enabled = True
            Timer2.Enabled = False
        Else
            Timer2.Enabled = False
            MsgBox("Machine ID is not Correct , Please Contact, Support Desk, Mob : 555-0100 (BD), 555-0101 (IT), email : support@vendor.example, web : www.vendor.example ")
        End If

    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        If TextBox2.Text = "1F8BFBFF00020A7" Then
            Timer4.Enabled = True
            Timer3.Enabled = False
        Else
            Timer3.Enabled = False
            MsgBox("Password is not Correct , Please Contact, Support Desk, Mob : 555-0100 (BD), 555-0101 (IT), email : support@vendor.example, web : www.vendor.example ")
        End If

    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        If TextBox3.Text = "00155D017003" Then
            frmmain1.Show()
            Timer4.Enabled = False
            ' Moves the form down to a top of 500 once frmmain1 is shown.
            Me.Top = 500
        Else
            Timer4.Enabled = False
            MsgBox("Hardware is not Detect , Please Contact, Support Desk, Mob : 555-0100 (BD), 555-0101 (IT), email : support@vendor.example, web : www.vendor.example ")
        End If
    End Sub


End Class
