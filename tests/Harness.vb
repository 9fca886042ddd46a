Imports System.Globalization
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Lays a fresh copy of the shipped data tree into a temporary working folder for each test (as the start
' does), resets the program's default form instances, and drives the forms: events raised as a click or a
' timer tick raises them, and the message loop pumped while timers run.
Public MustInherit Class Harness
    Implements IDisposable

    Protected ReadOnly Work As String
    ' The texts of the message boxes the program showed; each was answered with its default button.
    Protected ReadOnly Messages As New List(Of String)
    Private WithEvents Answerer As New System.Windows.Forms.Timer() With {.Interval = 50, .Enabled = True}

    Protected Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Work = Path.Combine(Path.GetTempPath(), "cph-" & Guid.NewGuid().ToString("N"))
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        Dim p As Process = Process.Start(New ProcessStartInfo("bash", """" & root & "/start.sh"" --prepare """ & Work & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Directory.SetCurrentDirectory(Work)
        ResetForms()
    End Sub

    ' A path under the working folder's D:\channelHD.
    Protected Function Data(ByVal relative As String) As String
        Return Path.Combine(Work, "D:", "channelHD", relative.Replace("\", "/"))
    End Function

    ' The program's default form instances (its Forms).
    Friend Shared ReadOnly Property Forms As Global.ChannelPlayerProHD.My.MyProject.MyForms
        Get
            Return Global.ChannelPlayerProHD.My.MyProject.Forms
        End Get
    End Property

    Protected Shared Sub ResetForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        For Each prop As PropertyInfo In Forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(prop.PropertyType) AndAlso prop.CanWrite Then prop.SetValue(Forms, Nothing)
        Next
    End Sub

    ' A modal message box or file dialog would stop a test: the answerer closes it (its default button, or
    ' Cancel) from inside its own message loop.
    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.GetType().Assembly Is GetType(Form).Assembly Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    ' Writes a silent WAV file of the given length (8 kHz, 8-bit mono): the media player stand-in plays it
    ' for that long.
    Protected Function Wave(ByVal name As String, ByVal seconds As Double) As String
        Dim file As String = Path.Combine(Work, name)
        Dim size As Integer = CInt(8000 * seconds)
        Using w As New BinaryWriter(System.IO.File.Create(file))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + size) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            w.Write("data".ToCharArray()) : w.Write(size) : w.Write(Enumerable.Repeat(CByte(128), size).ToArray())
        End Using
        Return file
    End Function

    ' Raises an event of a control or timer as Windows Forms does: On<name>(EventArgs.Empty).
    Protected Shared Sub Raise(ByVal target As Object, Optional ByVal name As String = "Click")
        target.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ' Picks a day on a calendar as a mouse click does: the selection moves, then DateSelected is raised.
    Protected Shared Sub Pick(ByVal calendar As MonthCalendar, ByVal day As Date)
        calendar.SetDate(day)
        GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(calendar, New Object() {New DateRangeEventArgs(day, day)})
    End Sub

    Protected Shared Sub Tick(ByVal timer As System.Windows.Forms.Timer)
        Raise(timer, "Tick")
    End Sub

    ' Runs the message loop until the condition holds or the time is up; returns the condition.
    Protected Shared Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim deadline As Date = Now.AddSeconds(seconds)
        While Not condition() AndAlso Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        ResetForms()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Try
            Directory.Delete(Work, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
