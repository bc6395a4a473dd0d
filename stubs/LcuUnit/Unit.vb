' Stand-in for the light control unit (LCU), a device that is not here. It answers the tool's
' lines on standard input with lines on standard output as ../shared/LCU.md describes the unit;
' stubs/unit.sh puts it on a pseudo-terminal. Its memory, offsets 0 to 223, is kept in a .par
' file in the tool's own form (2,2,0,224,v0,...,v223,): read at start if the file is there and
' written back after every write. Usage: LcuUnit.exe FILE.par [rc1=1500] [rc2=1500] [temp=250]
' [batt=74], the live inputs in µs, tenths of °C and tenths of V. Switching an output on or off
' for a test, which a real unit shows on its lights, it tells on standard error ("A3 on").
Imports System.IO

Module Unit

    Dim Memory(223) As Byte
    Dim SetPoints(33) As Byte
    Dim ParFile As String
    Dim Inputs As New Dictionary(Of String, Integer) From {{"rc1", 1500}, {"rc2", 1500}, {"temp", 250}, {"batt", 74}}

    Sub Main(args As String())
        Dim line As String

        ParFile = args(0)
        For Each arg As String In args.Skip(1)
            Inputs(arg.Split("="c)(0)) = CInt(arg.Split("="c)(1))
        Next

        Memory(160) = 20
        Memory(161) = 20
        If File.Exists(ParFile) Then
            Store(File.ReadAllLines(ParFile)(0).Split(","c), 0, 224)
        End If

        line = Console.ReadLine()
        Do Until line Is Nothing
            Console.Write(Answer(line.Split(","c)) & vbCrLf)
            line = Console.ReadLine()
        Loop
    End Sub

    ''' <summary>The answer to one line: fields address, command, offset, count, values.</summary>
    Function Answer(f As String()) As String
        Dim ofs As Integer
        Dim n As Integer
        Dim pulse As Integer

        If f.Length < 5 OrElse f(0) <> "2" Then Return LiveValues()
        ofs = CInt(f(2))
        n = CInt(f(3))

        Select Case f(1)
            Case "1"
                Return "2,1," & ofs & "," & n & "," & Fields(Memory, ofs, n)
            Case "2"
                Store(f, ofs, n)
                File.WriteAllText(ParFile, "2,2,0,224," & Fields(Memory, 0, 224) & vbCrLf)
                Return "2,2," & ofs & "," & n & "," & Fields(Memory, ofs, n)
            Case "4"
                pulse = If(f(4) = "2", Inputs("rc2"), Inputs("rc1"))
                SetPoints(ofs) = CByte(pulse \ 256)
                Return "2,4,9,25," & Fields(SetPoints, 9, 25)
            Case "5"
                Console.Error.WriteLine("A" & (ofs + 1) & If(f(4) = "1", " on", " off"))
                Return "2,5," & ofs & ",1," & f(4) & ","
        End Select
        Return LiveValues()
    End Function

    ''' <summary>Stores the values of a write, from field 4 on, at offsets ofs to ofs + n - 1.</summary>
    Sub Store(f As String(), ofs As Integer, n As Integer)
        For i As Integer = 0 To n - 1
            Memory(ofs + i) = CByte(f(4 + i))
        Next
    End Sub

    Function Fields(b As Byte(), ofs As Integer, n As Integer) As String
        Return String.Concat(b.Skip(ofs).Take(n).Select(Function(v) v & ","))
    End Function

    Function LiveValues() As String
        Dim v As Integer() = {Inputs("rc1"), Inputs("rc2"), Inputs("temp")}

        Return "2,3,0,7," & String.Concat(v.Select(Function(x) (x Mod 256) & "," & (x \ 256) & ",")) & Inputs("batt") & ","
    End Function

End Module
