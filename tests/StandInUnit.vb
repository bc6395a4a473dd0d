Imports System.Reflection
Imports System.Threading

' The tests talk to Form1 as a user does, through the real SerialPort, to the stand-in unit of
' stubs/ on its own pseudo-terminal. One unit at a time is in use; the form's timers run while a
' test waits.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A stand-in unit on a pty linked at Link, its memory in ParFile. What it tells on standard
''' error (an output switched on for a test) gathers in Told.
''' </summary>
Public Class StandInUnit
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
    Public ReadOnly Link As String
    Public ReadOnly ParFile As String
    Public ReadOnly Told As New Text.StringBuilder
    ReadOnly Socat As Process

    ''' <param name="memory">the unit's 224 bytes, or Nothing for a fresh unit with no .par</param>
    ''' <param name="inputs">rc1=, rc2=, temp=, batt= for the unit's live values</param>
    Public Sub New(link As String, memory As Byte(), Optional inputs As String = "")
        Me.Link = link
        ParFile = Path.Combine(Path.GetTempPath(), Path.GetFileName(link) & ".par")
        File.Delete(ParFile)
        If memory IsNot Nothing Then WritePar(ParFile, memory)
        Socat = New Process With {.StartInfo = New ProcessStartInfo("bash", $"{Root}/stubs/unit.sh {link} {ParFile} {inputs}") With {.UseShellExecute = False, .RedirectStandardError = True}}
        AddHandler Socat.ErrorDataReceived, Sub(sender, e)
                                                 SyncLock Told
                                                     Told.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        Socat.Start()
        Socat.BeginErrorReadLine()
        WaitFor(Function() File.Exists(link))
    End Sub

    ''' <summary>The unit's memory as its .par holds it, or Nothing while there is none.</summary>
    Public Function Memory() As Byte()
        Return ReadPar(ParFile)
    End Function

    Public Function Says(text As String) As Boolean
        SyncLock Told
            Return Told.ToString().Contains(text)
        End SyncLock
    End Function

    ''' <summary>Shuts the forms that Connect showed, then the unit.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ShutForms()
        Process.Start("kill", Socat.Id.ToString()).WaitForExit()
        Socat.WaitForExit(5000)
        File.Delete(Link)
        File.Delete(ParFile)
    End Sub

End Class

Public Module Bench

    ''' <summary>
    ''' The combos of each per-output array in memory order (k = 0 to 12), A1 to A12, written as
    ''' the designer lays them out, apart from the program's own table.
    ''' </summary>
    Public ReadOnly Columns As String() = {"56-65,123,124", "67-76,125,126", "79-88,127,128", "90-99,129,130", "101-110,131,132", "35-44,89,100", "133-144", "46-55,111,122", "145-156", "13-22,45,66", "25-34,77,78", "1-12", "112-121,23,24"}

    ''' <summary>The combo that shows output n's value of array k.</summary>
    Public Function Combo(f As Form, k As Integer, n As Integer) As ComboBox
        Dim numbers As New List(Of Integer)
        For Each part As String In Columns(k).Split(","c)
            Dim ends As String() = part.Split("-"c)
            For i As Integer = CInt(ends(0)) To CInt(ends(ends.Length - 1))
                numbers.Add(i)
            Next
        Next
        Return CType(f.Controls.Find("ComboBox" & numbers(n), True)(0), ComboBox)
    End Function

    ''' <summary>
    ''' A unit whose every column holds distinct values: battery 2, heli mode on, thresholds 3.5 V
    ''' and 4.2 V, the name "Heli 1"; A1 is a Blinking Light, A11 Afterburner 1, A12 Continous.
    ''' </summary>
    Public Function DistinctMemory() As Byte()
        Dim items As Integer() = {4, 4, 12, 12, 5, 7, 8, 7, 8, 8, 8, 5, 3}
        Dim m(223) As Byte

        m(0) = 2
        m(1) = 1
        For k As Integer = 0 To 12
            For n As Integer = 0 To 11
                m(2 + 12 * k + n) = CByte((k + n) Mod items(k))
            Next
        Next
        m(2 + 12 * 11 + 0) = 1
        m(2 + 12 * 11 + 10) = 4
        m(2 + 12 * 11 + 11) = 0
        m(160) = 35
        m(161) = 42
        Text.Encoding.ASCII.GetBytes("Heli 1").CopyTo(m, 162)
        Return m
    End Function

    Public Sub WritePar(file As String, memory As Byte())
        IO.File.WriteAllText(file, "2,2,0,224," & String.Concat(memory.Select(Function(v) v & ",")) & vbCrLf)
    End Sub

    ''' <summary>The 224 bytes of a .par file, or Nothing while it is missing or being written.</summary>
    Public Function ReadPar(file As String) As Byte()
        Try
            Dim f As String() = IO.File.ReadAllLines(file)(0).Split(","c)
            If f.Length < 228 Then Return Nothing
            Return f.Skip(4).Take(224).Select(Function(v) CByte(v)).ToArray()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>Lets the form's timers and the unit run until cond holds.</summary>
    Public Sub WaitFor(cond As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until cond()
            If Date.Now > limit Then Throw New TimeoutException("the condition did not come true")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Pause(seconds As Double)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        WaitFor(Function() Date.Now > limit)
    End Sub

    ''' <summary>
    ''' Shows the program's form as it starts, picks the unit's port in the COM list if another
    ''' is first, as the README says, and waits until the unit's configuration and live values show.
    ''' </summary>
    Public Function Connect(unit As StandInUnit) As Form1
        Dim f As New Form1()

        Shown.Add(f)
        f.Show()
        If f.Label14.Text <> unit.Link Then f.COM.SelectedItem = unit.Link
        WaitFor(Function() f.Label15.Text <> "")
        Return f
    End Function

    ReadOnly Shown As New List(Of Form1)

    ''' <summary>
    ''' Stops the shown forms' timers and closes their ports: Form1 leaves both to the end of the
    ''' program, and the tests share one process.
    ''' </summary>
    Public Sub ShutForms()
        For Each f As Form1 In Shown
            f.Timer1.Stop()
            f.Timer2.Stop()
            f.SerialPort1.Close()
            f.Dispose()
        Next
        Shown.Clear()
    End Sub

    ''' <summary>Raises a control's event the way a user's click or drag does.</summary>
    Public Sub Raise(c As Control, onEvent As String)
        c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Hands the next dialog that shows, modal or not, to answer.</summary>
    Public Sub OnDialog(owner As Form, answer As Action(Of Form))
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x IsNot owner)
                               If d Is Nothing Then Return
                               t.Stop()
                               answer(d)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Types a file name into a file dialog and presses its Save or Open button.</summary>
    Public Sub ChooseFile(d As Form, name As String)
        d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
        d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" Or b.Text = "Open").PerformClick()
    End Sub

End Module
