' Configures a unit with twelve light outputs over a serial line: settings are read from the unit,
' shown in combo boxes and other controls, and each change is written back one byte at a time.
' Messages are decimal text fields joined by commas: address 2, a command, a start offset, a byte
' count, then data bytes; command 1 reads, 2 writes, 3 polls live values, 4 handles RC set points
' and 5 switches test outputs. Timer1 sends the pending message in Data or a poll; WriteLcuData
' then starts Timer2, whose tick reads the reply, parses it in SeparateData and restarts Timer1.
' Settings live in byte arrays indexed by unit offset, which GetModuleData fills and UpdateModules
' shows. Control handlers queue writes through MakeTxData, and a saved file holds a full read
' rewritten as a write command, to be sent back when opened.
Imports System.Threading
Imports System.IO
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Name of the serial port in use; Init also uses this field as its loop variable while listing
    ''' ports.
    ''' </summary>
    Dim port As String


    ''' <summary>
    ''' Raw text of the last reply, kept so SeparateData can copy it into Cfg and ReadSerialData can
    ''' test how it starts.
    ''' </summary>
    Dim Ret As String
    Dim cnt As ULong
    Dim textFile As String
    Dim OpenedFile As String

    Dim W As UInteger
    Dim X As UInteger

    ''' <summary>
    ''' Offsets 0 and 1, stored by GetModuleData and shown by ComboBox157 and CheckBox1.
    ''' </summary>
    Dim AkkuType, HeliMode As Byte

    Dim dummy As Byte
    Dim CRC As Byte
    Private Label As String

    ''' <summary>
    ''' Bytes waiting when Timer2 fired: more than 1 is parsed, and more than 4 counts as connected.
    ''' </summary>
    Dim ReplyLength As UInteger = 0
    ''' <summary>
    ''' Raw text of the last reply that started at offset 0, which WriteLcuDataToDisk writes after a
    ''' Save As.
    ''' </summary>
    Dim Cfg As String = ""
    Dim ReadCfg As String = ""
    ''' <summary>
    ''' The single pending message. A Timer1 tick with TimerTask 0 sends it, and a later MakeTxData
    ''' before that tick replaces it.
    ''' </summary>
    Dim Data As String = ""
    ''' <summary>
    ''' 0 sends Data with a 1500 ms reply wait, 2 sends Data with a 200 ms wait, and 1 is set by
    ''' Timer1_Tick once connected.
    ''' </summary>
    Dim State As Byte = 0
    ''' <summary>
    ''' 0 sends Data and 1 sends the poll; State 0 or 2 puts it back to 0 on the next tick.
    ''' </summary>
    Dim TimerTask As Byte = 0
    ''' <summary>
    ''' Set when an opened file's write is queued, so the echo of that write refreshes the label
    ''' once.
    ''' </summary>
    Dim FileIsLoaded As Boolean = False
    ''' <summary>
    ''' Set by Save As until the full read reply arrives and is written to disk.
    ''' </summary>
    Dim ReadData As Boolean = False
    ''' <summary>
    ''' True after a reply longer than 4 bytes. Timer1_Tick tests it after sending, so it reflects
    ''' the previous reply.
    ''' </summary>
    Dim Connected As Boolean = False
    ''' <summary>
    ''' Header of the reply being parsed; SeparateData resets all four to 0 after handling it.
    ''' </summary>
    Dim LcuAdr As UShort = 0
    Dim Command As UShort = 0
    Dim Offset As UShort = 0
    Dim Bytes As UShort = 0




    Dim ComTxt As String = ""
    ''' <summary>
    ''' Data bytes of the last reply, where Value(k) belongs to offset Offset + k. Readers that
    ''' index fixed offsets, such as GetLabel2, need a reply that started at offset 0.
    ''' </summary>
    Dim Value(512) As Byte
    ''' <summary>
    ''' RC channel readings from the poll reply, shown in Label22 and Label23.
    ''' </summary>
    Dim RC1 As UShort = 0
    Dim RC2 As UShort = 0
    ''' <summary>
    ''' Set when the label text changes. Data then holds the label write, which is sent only after
    ''' GroupBox13 is clicked.
    ''' </summary>
    Dim SendLabel As Boolean = False

    Dim c As UShort = 0
    Dim a(512) As Byte

    ''' <summary>
    ''' ModuleData holds these same array objects, so writing through it changes them. They must
    ''' stay declared above it, because field initializers run in order and an array declared later
    ''' would still be Nothing there.
    ''' </summary>
    Dim FlashCnt1(12) As Byte
    Dim FlashCnt2(12) As Byte
    Dim FlashPas1(12) As Byte
    Dim FlashPas2(12) As Byte
    Dim Brightnes(12) As Byte
    Dim BulbTimUp(12) As Byte
    Dim BulbTimOn(12) As Byte
    Dim BulbTimDn(12) As Byte
    Dim BulbTimOf(12) As Byte
    Dim BlinkTmOn(12) As Byte
    Dim BlinkTmOf(12) As Byte
    Dim OutputTyp(12) As Byte
    Dim InpSource(12) As Byte
    Dim Reserve(2) As Byte
    ''' <summary>
    ''' Offsets 160 and 161 in tenths of a volt, set by TrackBar1 and TrackBar2.
    ''' </summary>
    Dim Usoll(2) As Byte
    ''' <summary>
    ''' Off and On RC set points of each output, filled from a command 4 reply and shown as the RC
    ''' button texts.
    ''' </summary>
    Dim RcSetPtOf(12) As UInteger
    Dim RcSetPtOn(12) As UInteger
    ''' <summary>
    ''' The thirteen per-output arrays above in the unit's memory order: array k holds offsets
    ''' 2 + 12k to 13 + 12k, one byte an output. ModuleCombos holds their 156 combos in the same
    ''' order, so combo i shows offset 2 + i.
    ''' </summary>
    Dim ModuleData()() As Byte = {FlashCnt1, FlashCnt2, FlashPas1, FlashPas2, Brightnes, BulbTimUp, BulbTimOn, BulbTimDn, BulbTimOf, BlinkTmOn, BlinkTmOf, OutputTyp, InpSource}
    Dim ModuleCombos() As ComboBox


    Dim AkkuText() As String = {"2S LiPo", "3S LiPo", "2S LiFePo", "3S LiFePo"}
    Dim FlCntText() As String = {"1x", "2x", "3x", "4x"}
    Dim FlTimeText() As String = {"450", "500", "550", "600", "650", "700", "750", "850", "950", "1050", "1150", "1250"}
    Dim BrightnesText() As String = {"6%", "12%", "25%", "50%", "100%"}
    Dim BulbFadeText() As String = {"1x", "2x", "3x", "4x", "5x", "6x", "7x"}
    Dim BulbTimeText() As String = {"0", "150", "350", "750", "1000", "1250", "1500", "2000"} 'Schritte 500mS
    Dim BlinkTimeText() As String = {"250", "400", "600", "800", "1250", "1500", "1750", "2000"} 'Schritte 250mS, Hier keine 500Werte
    ''' <summary>
    ''' Off (Disabled) is at index 4 here and at index 7 in AfburnTypText, the limits GetSourceData
    ''' tests.
    ''' </summary>
    Dim OutputText() As String = {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Off (Disabled)"}
    Dim InputSourceText() As String = {"ECU", "RC1", "RC2"}
    Dim AfburnTypText() As String = {"Continous Light", "Blinking Light", "Bulb Simulation", "Flash Light", "Afterburner 1", "Afterburner 2", "Afterburner 3", "Off (Disabled)"}

    ''' <summary>
    ''' Each entry pairs with the count at the same index of BytesRead. For example, offset 2 goes
    ''' with 12 bytes and offset 162 with 10, and each entry ends in a comma like the message
    ''' fields.
    ''' </summary>
    Dim OffsetAdr() As String = {"0,", "1,", "2,", "14,", "26,", "38,", "50,", "62,", "74,", "86,", "98,", "110,", "122,", "134,", "146,", "158,", "160,", "162,", "173,", "174,", "198,", "222,"}
    Dim BytesRead() As String = {"1,", "1,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "12,", "2,", "2,", "10,", "1,", "12,", "12,", "1,"}

    ''' <summary>
    ''' Timer1 paces sending and Timer2 waits for each reply; each stops itself on its tick.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer

    Public Sub New()
        InitializeComponent()
        ' Filled here and not in the field declaration, because the combos exist only after
        ' InitializeComponent has run.
        ModuleCombos = {ComboBox56, ComboBox57, ComboBox58, ComboBox59, ComboBox60, ComboBox61, ComboBox62, ComboBox63, ComboBox64, ComboBox65, ComboBox123, ComboBox124,
            ComboBox67, ComboBox68, ComboBox69, ComboBox70, ComboBox71, ComboBox72, ComboBox73, ComboBox74, ComboBox75, ComboBox76, ComboBox125, ComboBox126,
            ComboBox79, ComboBox80, ComboBox81, ComboBox82, ComboBox83, ComboBox84, ComboBox85, ComboBox86, ComboBox87, ComboBox88, ComboBox127, ComboBox128,
            ComboBox90, ComboBox91, ComboBox92, ComboBox93, ComboBox94, ComboBox95, ComboBox96, ComboBox97, ComboBox98, ComboBox99, ComboBox129, ComboBox130,
            ComboBox101, ComboBox102, ComboBox103, ComboBox104, ComboBox105, ComboBox106, ComboBox107, ComboBox108, ComboBox109, ComboBox110, ComboBox131, ComboBox132,
            ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox89, ComboBox100,
            ComboBox133, ComboBox134, ComboBox135, ComboBox136, ComboBox137, ComboBox138, ComboBox139, ComboBox140, ComboBox141, ComboBox142, ComboBox143, ComboBox144,
            ComboBox46, ComboBox47, ComboBox48, ComboBox49, ComboBox50, ComboBox51, ComboBox52, ComboBox53, ComboBox54, ComboBox55, ComboBox111, ComboBox122,
            ComboBox145, ComboBox146, ComboBox147, ComboBox148, ComboBox149, ComboBox150, ComboBox151, ComboBox152, ComboBox153, ComboBox154, ComboBox155, ComboBox156,
            ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox19, ComboBox20, ComboBox21, ComboBox22, ComboBox45, ComboBox66,
            ComboBox25, ComboBox26, ComboBox27, ComboBox28, ComboBox29, ComboBox30, ComboBox31, ComboBox32, ComboBox33, ComboBox34, ComboBox77, ComboBox78,
            ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10, ComboBox11, ComboBox12,
            ComboBox112, ComboBox113, ComboBox114, ComboBox115, ComboBox116, ComboBox117, ComboBox118, ComboBox119, ComboBox120, ComboBox121, ComboBox23, ComboBox24}
        ' All the per-output combos share one handler, which finds the offset from the combo's
        ' place in this array.
        For Each Box As ComboBox In ModuleCombos
            AddHandler Box.SelectedIndexChanged, AddressOf ModuleCombo_SelectedIndexChanged
        Next
    End Sub

    ''' <summary>
    ''' Reads the leading decimal digits after any leading white space and stops at the first other
    ''' character, returning result if no digit was seen. For example, " 12a" gives 12, while "-5"
    ''' gives result, and so does a CR LF token because it trims to empty.
    ''' </summary>
    Public Function ToInteger(s As String, Optional result As Integer = 0) As Integer
        Dim i As Integer = 0
        Dim success As Boolean = False
        Dim h As String

        h = s.TrimStart()

        For c As Integer = 0 To h.Length - 1
            If h(c) < Chr(48) OrElse h(c) > Chr(57) Then
                Exit For
            Else
                success = True
                i = (i * 10) + (Asc(h(c)) - 48)
            End If
        Next

        If success Then
            Return i
        Else
            Return result
        End If
    End Function

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COM.SelectedIndexChanged
        port = COM.Items(COM.SelectedIndex)
        Label14.Text = port

        ' Starts over on the chosen port as Init does on the first one: a full read, then polling.
        On Error GoTo L0
        ' The port is closed first because PortName can't be changed while the port is open.
        ClosePort()
        SerialPort1.PortName = port
        Data = "2,1,0,224,"
        OpenPort()
        State = 0
        Timer1.Interval = 500
        Timer1.Start()
        Exit Sub
' Any error above, such as a port that will not open, lands here.
L0:
        Label12.Text = "No Port available"
        Label12.ForeColor = Color.Red

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Timer1 stays off until Init has opened a port.
        Timer1.Enabled = False

        Init()

    End Sub


    Private Sub Init()
        X = 0

        ' With no serial port, COM.Items(0) below raises an error and control jumps to L0 inside
        ' the Else branch, so the Count test is reached only when a port exists.
        On Error GoTo L0

        Value(160) = 20
        Value(161) = 20

        Label15.Text = ""
        Label16.Text = ""
        Label18.Text = ""
        Label20.Text = ""
        TextBox2.Text = ""

        ' These start hidden; UpdateModules later chooses from the read output types which of each
        ' pair to show.
        TrackBar1.Visible = False
        TrackBar2.Visible = False
        ComboBox23.Visible = False
        ComboBox24.Visible = False

        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False

        ' The port field serves as the loop variable and is overwritten with the first entry just
        ' after.
        For Each port In My.Computer.Ports.SerialPortNames
            COM.Items.Add(port)
        Next
        port = COM.Items(0)

        Label14.Text = port

        SerialPort1.PortName = port
        SerialPort1.BaudRate = 9600

        Data = "2,1,0,224,"  ' Complete Config DataSet 0...223 (224)

        If COM.Items.Count > 0 Then

            OpenPort()

            ' State 0 makes the first Timer1 tick send the full read with a 1500 ms reply wait.
            State = 0
            Timer1.Interval = 500
            Timer1.Enabled = True
            Timer1.Start()
        Else
            'Show error Message to user
L0:
            Label12.Text = "No Port available"

            Label12.ForeColor = Color.Red
            Label12.Refresh()

        End If
    End Sub


    Public Sub OpenPort()

        If SerialPort1.IsOpen = False Then SerialPort1.Open()

        ' Discarding leftovers keeps bytes from an earlier exchange from being parsed as the next
        ' reply.
        If SerialPort1.IsOpen Then
            SerialPort1.DiscardInBuffer()    ' Buffer löschen
            SerialPort1.DiscardOutBuffer()
        End If

    End Sub


    Public Sub ClosePort()

        If SerialPort1.IsOpen Then SerialPort1.Close()

        Err.Clear()

        ' Unlocks the port list, which ReadSerialData locks while connected.
        COM.Enabled = True

    End Sub

    ''' <summary>
    ''' Appends the value and a comma to the prefix, then sets State 2 so the next Timer1 tick sends
    ''' it with a 200 ms wait. For example, MakeTxData("2,2,160,1,", 74) queues "2,2,160,1,74," plus
    ''' CR LF; a second call before that tick replaces it.
    ''' </summary>
    Public Sub MakeTxData(s As String, b As Byte)

        Data = s & Convert.ToString(b)
        Data = Data & ","
        Data = Data & vbCrLf
        State = 2

    End Sub


    Private Sub GetRcValue(ByVal s() As Byte)

        ' Each channel comes low byte first: bytes 0 and 1 form RC1, bytes 2 and 3 form RC2. For
        ' example, 220 and 5 give 5 * 256 + 220 = 1500.
        RC1 = s(1) * 256 + s(0)
        RC2 = s(3) * 256 + s(2)
        Label22.Text = RC1
        Label23.Text = RC2

    End Sub

    Private Sub GetTemperatureValue(ByVal s() As Byte)
        Dim v As String

        ' The unit sends tenths of a degree, so 250 is shown as 25°C.
        v = Convert.ToString(Convert.ToDouble(s(5) * 256 + s(4)) / 10)

        Label16.Text = v & "°C"

    End Sub


    Private Sub GetBatteryValue(ByVal s() As Byte)
        Dim v As String

        ' Byte 6 holds tenths of a volt. Values under 10 are raised to 10, so the label shows at
        ' least 1V, and because s is the caller's array this also changes Value(6).
        If s(6) < 10 Then
            s(6) = 10
        End If

        v = Convert.ToString(Convert.ToDouble(s(6)) / 10)

        Label15.Text = v & "V"

    End Sub


    Private Function CheckUsoll(ByVal data As Byte) As String

        ' Turns tenths of a volt into volts in the user's number format, so 74 shows as 7.4 or
        ' 7,4.
        Return Convert.ToString(Convert.ToDouble(data) / 10, System.Globalization.CultureInfo.CurrentCulture)

    End Function

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' Scroll is raised only by user moves, so UpdateModules setting Value queues no write.
        Usoll(0) = TrackBar1.Value
        Label18.Text = CheckUsoll(Usoll(0)) & "V"
        MakeTxData("2,2,160,1,", Usoll(0))

    End Sub

    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        Usoll(1) = TrackBar2.Value
        Label20.Text = CheckUsoll(Usoll(1)) & "V"
        MakeTxData("2,2,161,1,", Usoll(1))

    End Sub

    ''' <summary>
    ''' Writes a per-output combo's new item to its offset, 2 + its place in ModuleCombos.
    ''' </summary>
    Private Sub ModuleCombo_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' ComboBox67 is entry 12, so it writes offset 14, the first byte of FlashCnt2. This also
        ' runs when UpdateModules sets SelectedIndex to a different index.
        MakeTxData("2,2," & Convert.ToString(Array.IndexOf(ModuleCombos, sender) + 2) & ",1,", CType(sender, ComboBox).SelectedIndex)

    End Sub

    Private Sub ComboBox157_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox157.SelectedIndexChanged
        ' Offset 0 is the byte GetModuleData keeps in AkkuType.
        MakeTxData("2,2,0,1,", ComboBox157.SelectedIndex)

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Offset 1 is the byte GetModuleData keeps in HeliMode.
        MakeTxData("2,2,1,1,", If(CheckBox1.Checked, 1, 0))

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim chrBytes(11) As Byte
        ' This local Bytes hides the header field of the same name.
        Dim Bytes As Byte

        Dim i As Short

        Label = ""

        Label = TextBox2.Text

        ' A closing zero byte is sent after the text and counted in Bytes. For example, "AB"
        ' builds "2,2,162,3,65,66,0," plus CR LF.
        Label = Label + Chr(0)

        chrBytes = System.Text.Encoding.Default.GetBytes(Label)

        Bytes = Len(Label)

        Data = "2,2,162," & Convert.ToString(Bytes)
        Data = Data & ","

        For i = 0 To Bytes - 1

            Data = Data & Convert.ToString(chrBytes(i))
            Data = Data & ","

        Next

        Data = Data & vbCrLf

        ' Only the message is stored here; it goes out once GroupBox13_Click sets State 0.
        SendLabel = True


    End Sub

    Private Sub GroupBox13_Click(sender As Object, e As EventArgs) Handles GroupBox13.Click
        If SendLabel = True Then
            ' State 0 makes the next Timer1 tick send Data, holding the label write unless a later
            ' MakeTxData replaced it.
            State = 0
        End If

    End Sub

    Private Sub GetLabel(ByVal s() As Byte)

        ' Decodes every byte of s with the system code page, with no stop at a zero byte.
        Label = System.Text.Encoding.Default.GetChars(s)

        TextBox2.Text = Label
        FileIsLoaded = False
    End Sub

    Private Sub GetLabel2(ByVal s() As Byte)
        Dim i As UShort = 0
        Dim j As UShort = 162

        Label = ""

        ' Collects characters from s(162) on until one is zero or eleven have been taken. A zero,
        ' when found, stays at the end of the text, and index 162 counts as offset 162 only for a
        ' reply from offset 0.
        Do
            Label = Label + Chr(s(j))
            If Label(i) = Chr(0) Or i > 9 Then
                Exit Do
            End If
            i = i + 1
            j = j + 1

        Loop

        TextBox2.Text = Label
        FileIsLoaded = False

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Fires once per sent message as its reply wait, and stops itself before reading.
        Timer2.Enabled = False
        Timer2.Stop()
        ReadSerialData()
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The next tick comes only when ReadSerialData or SeparateData restart Timer1.
        ' ReadSerialData sets 500 ms after a missing reply; otherwise the 100 ms set here applies.
        Timer1.Enabled = False
        Timer1.Stop()
        Timer1.Interval = 100

        If State = 0 Then
            TimerTask = 0
            Timer2.Interval = 1500 'Set Timeout differently
        End If
        If State = 2 Then
            TimerTask = 0
            Timer2.Interval = 200
        End If

        ' While not connected TimerTask stays 0, so each tick resends Data until a reply of more
        ' than 4 bytes arrives.
        If TimerTask = 0 Then

            WriteLcuData(Data)

            ' Connected comes from the previous reply, so the first send after opening a port
            ' leaves TimerTask at 0.
            If Connected = True Then
                TimerTask = 1
                State = 1

                If SendLabel = True Then
                    SendLabel = False
                    Exit Sub
                End If
            Else

                Exit Sub
            End If

        ElseIf TimerTask = 1 Then

            ' Polls 7 bytes from offset 0, which SeparateData shows as RC1, RC2, temperature and
            ' battery.
            Timer2.Interval = 150 'Set Timeout differently
            WriteLcuData("2,3,0,7,")
            If State = 1 Then
                TimerTask = 1
            End If
            Exit Sub

        End If


    End Sub

    Private Sub WriteLcuData(ByVal s As String)
        Dim ComTxt As String

        ' With the port closed nothing is sent and Timer2 is not started.
        If SerialPort1.IsOpen = True Then
            SerialPort1.DiscardOutBuffer()
            ComTxt = s & vbCrLf

            SerialPort1.Write(ComTxt)

            Timer2.Enabled = True
            Timer2.Start()
        End If

    End Sub

    Private Sub ReadSerialData()

        If SerialPort1.IsOpen = True Then

            ' Whatever has arrived when Timer2 fires is parsed as one message. Timer2's interval
            ' must therefore cover the whole reply: 1500 ms for a full read, 200 ms for a write
            ' and 150 ms for a poll.
            ReplyLength = SerialPort1.BytesToRead

            If ReplyLength > 1 Then
                Ret = SerialPort1.ReadExisting()
                SerialPort1.DiscardInBuffer()
                SeparateData(Ret)
                ' A Save As completes only when a full read reply comes in, after SeparateData has
                ' just copied it into Cfg.
                If ReadData = True And Ret.StartsWith("2,1,0,224,") Then
                    WriteLcuDataToDisk()
                    ReadData = False
                End If
            Else
                ' With no reply, State 0 makes the next tick repeat Data with the long wait.
                State = 0
            End If

            ' More than 4 bytes counts as connected and locks the port list. Anything shorter
            ' restarts Timer1 at 500 ms to try again.
            If (ReplyLength > 4) Then
                Connected = True
                COM.Enabled = False
            Else
                Connected = False
                COM.Enabled = True
                State = 0
                Timer1.Interval = 500
                Timer1.Enabled = True
                Timer1.Start()

            End If

        End If

        ReplyLength = 0

    End Sub

    Private Sub SeparateData(ByVal s As String)
        Dim token As String()
        Dim i As UInteger = 0
        Dim m As UInteger = 0

        If SerialPort1.IsOpen = True Then

            ' Splits a reply such as "2,3,0,7,220,5,..." into address, command, offset and byte
            ' count, and data token i goes to Value(i - 4).
            token = Split(s, ",")

            m = token.Count - 1

            For i = 0 To m

                If (i = 0) Then             'Code for first element
                    LcuAdr = ToInteger(token(0))
                End If

                If (i = 1) Then
                    Command = ToInteger(token(1))
                End If

                If (i = 2) Then
                    Offset = ToInteger(token(2))
                End If

                If (i = 3) Then
                    Bytes = ToInteger(token(3))
                End If

                ' A trailing comma yields an empty last token, which ToInteger turns into 0.
                If (i > 3) Then   'Code for all other elements

                    Value(i - 4) = ToInteger(token(i))

                End If
            Next

            ' Only address 2 is handled; other replies are parsed and dropped.
            If (LcuAdr = 2) Then
                If (Command = 1) Then
                    If (Offset = 0) Then
                        ' Keeps the raw text of a reply from offset 0 for saving.
                        Cfg = Ret
                    End If

                    GetModuleData(Value)
                    UpdateModules(Offset, Bytes, Value)
                    GetSourceData()
                    GetLabel2(Value)
                    ' Clearing Data also drops any write that the control updates above queued
                    ' through their change handlers.
                    Data = ""
                End If

                If (Command = 2) Then
                    If (Offset = 0) Then
                        Cfg = Ret
                    End If

                    GetModuleData(Value)
                    UpdateModules(Offset, Bytes, Value)
                    GetSourceData()
                    ' A write echo holds the label only after a whole file was written from offset
                    ' 0, so the label is read just then.
                    If FileIsLoaded = True Then
                        GetLabel2(Value)
                    End If
                    Data = ""
                End If

                If (Command = 3) Then
                    If (Offset = 0) Then
                        ' A poll reply from offset 0 carries the live values in its first seven
                        ' bytes.
                        GetRcValue(Value)
                        GetTemperatureValue(Value)
                        GetBatteryValue(Value)
                    End If
                End If

                If (Command = 4) Then
                    If (Offset = 9) Then
                        GetNewRcSetPoints(Offset, Bytes, Value)
                        UpdateRcButton()
                    End If

                End If

            End If

        End If

        ' Restarts the send cycle whatever the reply held.
        Timer1.Enabled = True
        Timer1.Start()

        ' Resetting the header means a reply with fewer than four fields is read as address 0 and
        ' ignored.
        LcuAdr = 0
        Command = 0
        Offset = 0
        Bytes = 0

    End Sub

    ''' <summary>
    ''' Takes a read reply or a write echo into the settings: byte i of s belongs to offset
    ''' Offset + i, for Bytes bytes. Offsets 158, 159 and from 162 on are not kept here.
    ''' </summary>
    Private Sub GetModuleData(ByVal s() As Byte)
        Dim i As Integer
        Dim adr As Integer

        ' For example, a write echo with Offset 75 and Bytes 1 stores s(0) in ModuleData(6)(1),
        ' which is BulbTimOn(1), since 73 \ 12 = 6 and 73 Mod 12 = 1.
        For i = 0 To Bytes - 1
            adr = Offset + i
            If adr = 0 Then AkkuType = s(i)
            If adr = 1 Then HeliMode = s(i)
            If adr >= 2 And adr < 158 Then ModuleData((adr - 2) \ 12)((adr - 2) Mod 12) = s(i)
            If adr = 160 Or adr = 161 Then Usoll(adr - 160) = s(i)
        Next

    End Sub

    ''' <summary>
    ''' Shows offsets ofs to ofs + bts - 1, held in s from index 0, on the screen, then switches
    ''' every row to suit its output type.
    ''' </summary>
    Private Sub UpdateModules(ByVal ofs As UShort, ByVal bts As UShort, ByVal s() As Byte)
        Dim i As Integer
        Dim adr As Integer
        Dim n As Integer
        Dim Blink As Boolean
        Dim Afterburner As Boolean

        For i = 0 To bts - 1
            adr = ofs + i
            ' Setting these controls from code raises their change handlers when the value
            ' differs, queuing writes through MakeTxData; the callers clear Data afterwards.
            If adr = 0 Then ComboBox157.SelectedIndex = s(i)
            If adr = 1 Then CheckBox1.Checked = (s(i) = 1)
            If adr >= 2 And adr < 158 Then ModuleCombos(adr - 2).SelectedIndex = s(i)
            If adr = 160 Then
                TrackBar1.Value = s(i)
                Label18.Text = CheckUsoll(s(i)) & "V"
            End If
            If adr = 161 Then
                TrackBar2.Value = s(i)
                Label20.Text = CheckUsoll(s(i)) & "V"
            End If
        Next

        ' Time On and Time Off hold the blink combos (arrays 9 and 10) for a Blinking Light and the
        ' bulb combos (arrays 6 and 8) otherwise.
        For n = 0 To 11
            Blink = (OutputTyp(n) = 1)
            ModuleCombos(9 * 12 + n).Visible = Blink
            ModuleCombos(10 * 12 + n).Visible = Blink
            ModuleCombos(6 * 12 + n).Visible = Not Blink
            ModuleCombos(8 * 12 + n).Visible = Not Blink
        Next

        ' The afterburner types 4 to 6 of A11 and A12 show the threshold bar and its label in place
        ' of the Intensity and Source combos.
        Afterburner = (OutputTyp(10) >= 4 And OutputTyp(10) <= 6)
        TrackBar1.Visible = Afterburner
        Label18.Visible = Afterburner
        ComboBox131.Visible = Not Afterburner
        ComboBox23.Visible = Not Afterburner

        Afterburner = (OutputTyp(11) >= 4 And OutputTyp(11) <= 6)
        TrackBar2.Visible = Afterburner
        Label20.Visible = Afterburner
        ComboBox132.Visible = Not Afterburner
        ComboBox24.Visible = Not Afterburner

    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        On Error GoTo L0


        ' Clearing the name means a cancelled dialog leaves it empty, so OpenText fails and On
        ' Error skips to L0 without touching Data.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Para files (*.par)|*.par"

        ' Auswahl des OK-Buttons +++++++++++++++++++++++++++++++++++++++++++
        OpenFileDialog1.ShowDialog()

        ' Der Dateiname ist auch im Eigenschaftsfeld: 
        '    me.openFileDialog1.filename enthalten
        Dim objreader As StreamReader = File.OpenText(OpenFileDialog1.FileName) 'An object of StreamReader class

        ReadCfg = ""
        ' Only the first line is used: the write command that WriteLcuDataToDisk stored.
        ReadCfg = objreader.ReadLine()

        objreader.Close() 'Close the StreamReader

        Data = ReadCfg
        ' State 0 sends it on the next Timer1 tick with the long reply wait, and FileIsLoaded lets
        ' its echo refresh the label.
        State = 0
        FileIsLoaded = True
        Exit Sub

L0:


        Err.Clear()

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        On Error GoTo L0


        SaveFileDialog1.DefaultExt = "par"
        SaveFileDialog1.Filter = "Para files (*.par)|*.par"

        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Der Dateiname ist auch im Eigenschaftsfeld: 
        '    me.openFileDialog1.filename enthalten
        ' Ermitteln des gesamten Pfades

        ReadData = True
        ' Saving starts with a fresh full read. ReadSerialData writes the file when the reply
        ' arrives, using the name still held in SaveFileDialog1.
        Data = "2,1,0,224,"
        State = 0
        Exit Sub

L0:
        Err.Clear()

    End Sub

    Private Sub WriteLcuDataToDisk()
        'Mit der SaveFileDialog-Eigenschaft FileName
        'können Sie auf den ausgewählten Dateinamen zugreifen.
        Dim objWriter As StreamWriter = File.CreateText(SaveFileDialog1.FileName) 'An object of StreamWriter class

        ' Turns the read reply into a write by swapping the command digit at index 2:
        ' "2,1,0,224,..." becomes "2,21,0,224,..." and then "2,2,0,224,...". This relies on the
        ' command being a single character.
        Cfg = Cfg.Insert(2, "2")
        Cfg = Cfg.Remove(3, 1)

        objWriter.WriteLine(Cfg)

        objWriter.Flush()
        objWriter.Close()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click 'Close com port
        ' Timer1 stops before the port closes, and End then ends the process at once.
        Timer1.Stop()
        ClosePort()
        End
    End Sub

    ''' <summary>
    ''' Button 2n+1 is the On button of output n and Button 2n+2 its Off button: the unit takes the
    ''' present position of the output's RC channel as set point 10 + n or 22 + n.
    ''' </summary>
    Private Sub RcButton_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click
        ' Mid from 7 skips "Button". Button13 gives b = 12, which is even, so it sends On set
        ' point 10 + 6 = 16 of output 6 carrying InpSource(6).
        Dim b As Integer = ToInteger(Mid(CType(sender, Button).Name, 7)) - 1

        MakeTxData("2,4," & Convert.ToString(If(b Mod 2 = 0, 10, 22) + b \ 2) & ",1,", InpSource(b \ 2))

    End Sub

    ''' <summary>
    ''' CheckBox n+2 switches output n on for a test while it is ticked.
    ''' </summary>
    Private Sub TestBox_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged
        Dim Box As CheckBox = CType(sender, CheckBox)

        ' Mid from 9 skips "CheckBox". CheckBox7 gives output 5 and queues "2,5,5,1,1," when
        ' ticked.
        MakeTxData("2,5," & Convert.ToString(ToInteger(Mid(Box.Name, 9)) - 2) & ",1,", If(Box.Checked, 1, 0))

    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        MessageBox.Show(Me.Text, Me.Text)

    End Sub

    Private Sub UpdateRcButton()

        ' Odd buttons show On set points and even ones Off set points, the same pairing
        ' RcButton_Click uses.
        Button1.Text = RcSetPtOn(0)
        Button3.Text = RcSetPtOn(1)
        Button5.Text = RcSetPtOn(2)
        Button7.Text = RcSetPtOn(3)
        Button9.Text = RcSetPtOn(4)
        Button11.Text = RcSetPtOn(5)
        Button13.Text = RcSetPtOn(6)
        Button15.Text = RcSetPtOn(7)
        Button17.Text = RcSetPtOn(8)
        Button19.Text = RcSetPtOn(9)
        Button21.Text = RcSetPtOn(10)
        Button23.Text = RcSetPtOn(11)


        Button2.Text = RcSetPtOf(0)
        Button4.Text = RcSetPtOf(1)
        Button6.Text = RcSetPtOf(2)
        Button8.Text = RcSetPtOf(3)
        Button10.Text = RcSetPtOf(4)
        Button12.Text = RcSetPtOf(5)
        Button14.Text = RcSetPtOf(6)
        Button16.Text = RcSetPtOf(7)
        Button18.Text = RcSetPtOf(8)
        Button20.Text = RcSetPtOf(9)
        Button22.Text = RcSetPtOf(10)
        Button24.Text = RcSetPtOf(11)

    End Sub

    ''' <summary>
    ''' Walks offsets ofs to ofs + bts - 1 with s(0) at ofs: offsets 10 to 21 are the On and 22 to
    ''' 33 the Off set points of outputs 0 to 11. Each value is (v + 1) * 256 + v from one byte v,
    ''' so v = 5 gives 6 * 256 + 5 = 1541.
    ''' </summary>
    Private Sub GetNewRcSetPoints(ByVal ofs As UShort, ByVal bts As UShort, ByVal s() As Byte)
        Dim adr As UShort = 0

        Dim lastAdr As UShort = ofs + bts - 1


        For adr = ofs To lastAdr

            If adr = 10 Then RcSetPtOn(0) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 11 Then RcSetPtOn(1) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 12 Then RcSetPtOn(2) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 13 Then RcSetPtOn(3) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 14 Then RcSetPtOn(4) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 15 Then RcSetPtOn(5) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 16 Then RcSetPtOn(6) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 17 Then RcSetPtOn(7) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 18 Then RcSetPtOn(8) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 19 Then RcSetPtOn(9) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 20 Then RcSetPtOn(10) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 21 Then RcSetPtOn(11) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))


            If adr = 22 Then RcSetPtOf(0) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 23 Then RcSetPtOf(1) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 24 Then RcSetPtOf(2) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 25 Then RcSetPtOf(3) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 26 Then RcSetPtOf(4) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 27 Then RcSetPtOf(5) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 28 Then RcSetPtOf(6) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 29 Then RcSetPtOf(7) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 30 Then RcSetPtOf(8) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 31 Then RcSetPtOf(9) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 32 Then RcSetPtOf(10) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))
            If adr = 33 Then RcSetPtOf(11) = (s(adr - ofs) + 1) * 256 + (s(adr - ofs))

        Next

    End Sub

    Private Sub GetSourceData()

        ' An output's RC button pair shows only when its source is above 0 and its type is below
        ' 4, or below 7 for outputs 10 and 11.
        If InpSource(0) > 0 And OutputTyp(0) < 4 Then
            Button1.Visible = True
            Button2.Visible = True
        Else
            Button1.Visible = False
            Button2.Visible = False
        End If

        If InpSource(1) > 0 And OutputTyp(1) < 4 Then
            Button3.Visible = True
            Button4.Visible = True
        Else
            Button3.Visible = False
            Button4.Visible = False
        End If

        If InpSource(2) > 0 And OutputTyp(2) < 4 Then
            Button5.Visible = True
            Button6.Visible = True
        Else
            Button5.Visible = False
            Button6.Visible = False
        End If

        If InpSource(3) > 0 And OutputTyp(3) < 4 Then
            Button7.Visible = True
            Button8.Visible = True
        Else
            Button7.Visible = False
            Button8.Visible = False
        End If

        If InpSource(4) > 0 And OutputTyp(4) < 4 Then
            Button9.Visible = True
            Button10.Visible = True
        Else
            Button9.Visible = False
            Button10.Visible = False
        End If

        If InpSource(5) > 0 And OutputTyp(5) < 4 Then
            Button11.Visible = True
            Button12.Visible = True
        Else
            Button11.Visible = False
            Button12.Visible = False
        End If

        If InpSource(6) > 0 And OutputTyp(6) < 4 Then
            Button13.Visible = True
            Button14.Visible = True
        Else
            Button13.Visible = False
            Button14.Visible = False
        End If

        If InpSource(7) > 0 And OutputTyp(7) < 4 Then
            Button15.Visible = True
            Button16.Visible = True
        Else
            Button15.Visible = False
            Button16.Visible = False
        End If

        If InpSource(8) > 0 And OutputTyp(8) < 4 Then
            Button17.Visible = True
            Button18.Visible = True
        Else
            Button17.Visible = False
            Button18.Visible = False
        End If

        If InpSource(9) > 0 And OutputTyp(9) < 4 Then
            Button19.Visible = True
            Button20.Visible = True
        Else
            Button19.Visible = False
            Button20.Visible = False
        End If

        If InpSource(10) > 0 And OutputTyp(10) < 7 Then
            Button21.Visible = True
            Button22.Visible = True
        Else
            Button21.Visible = False
            Button22.Visible = False
        End If

        If InpSource(11) > 0 And OutputTyp(11) < 7 Then
            Button23.Visible = True
            Button24.Visible = True
        Else
            Button23.Visible = False
            Button24.Visible = False
        End If

    End Sub

End Class
