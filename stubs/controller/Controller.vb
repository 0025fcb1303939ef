' Stand-in for the airflow / fume-hood controller at the far end of the program's serial port.
' It answers each CR-ended request with one CR-ended "key=v1,v2,..." line from its memory, which
' starts as controller.dat beside it (one reply line per key, one per index for indexed keys).
' Start: mono Controller.exe <its end of the line>   (stubs/line.sh does this)
Imports System.IO

Module Controller
    ' Reply lines by key, or by "key,index" for a key with one line per index (aoCfg, vavCfg ...).
    Dim Ram, Flash As Dictionary(Of String, String)
    Dim Indexed As New HashSet(Of String)
    ' Keys whose values are never set: "version=1" or "bslReq=<cpuPass>" are answered like a query.
    ReadOnly Fixed() As String = {"version", "cpuId", "cpuType", "cpuPass", "baPoll", "bslReq"}
    ' vavCfg=N,part,... sets only that part of the row, from the row field given here.
    ReadOnly VavParts() As String = {"set", "cfmalrm", "cfmdev", "fvalrm", "fvdev", "sashalrm"}
    ReadOnly VavAt() As Integer = {1, 4, 9, 14, 19, 24}

    Sub Main(ByVal args() As String)
        Load()
        Dim Reader As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Dim Writer As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        Console.WriteLine("ready")
        Dim Request As String = ""
        Dim b As Integer
        Do
            b = Reader.ReadByte()
            If b = 13 Then
                Dim Reply As String = Answer(Request)
                If Reply <> "" Then
                    Dim Bytes() As Byte = Text.Encoding.ASCII.GetBytes(Reply & vbCr)
                    Writer.Write(Bytes, 0, Bytes.Length)
                    Writer.Flush()
                End If
                Request = ""
            ElseIf b > 13 Then
                Request &= ChrW(b)
            End If
        Loop While b >= 0
    End Sub

    ' Memory as shipped in controller.dat, written to flash as well. Also what flshDflt does.
    Sub Load()
        Dim Lines() As String = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "controller.dat"))
        Ram = New Dictionary(Of String, String)
        For Each Line In Lines.Where(Function(l) l.Contains("="))
            Dim Key As String = Left(Line, InStr(Line, "=") - 1)
            If Lines.Count(Function(l) l.StartsWith(Key & "=")) > 1 Then Indexed.Add(Key)
            Ram(If(Indexed.Contains(Key), Key & "," & Fields(Line)(0).Trim(), Key)) = Line
        Next
        Flash = New Dictionary(Of String, String)(Ram)
    End Sub

    Function Answer(ByVal Request As String) As String
        Dim Eq As Integer = InStr(Request, "=")
        Dim Key As String = Trim(If(Eq = 0, Request, Left(Request, Eq - 1)))
        Dim Args As String = If(Eq = 0, "", Mid(Request, Eq + 1).Trim().TrimEnd(","c))
        Dim Values() As String = If(Args = "", New String() {}, Args.Split(","c).Select(Function(v) v.Trim()).ToArray())
        Dim Slot As String = If(Indexed.Contains(Key) And Values.Length > 0, Key & "," & Values(0), Key)

        Select Case Key
            Case "flshWrite"
                Ram("flDirty") = "flDirty=0"
                Ram("flshCnt") = "flshCnt=" & (Val(Fields(Ram("flshCnt"))(0)) + 1)
                Flash = New Dictionary(Of String, String)(Ram)
            Case "flshRest"
                Ram = New Dictionary(Of String, String)(Flash)
            Case "flshDflt"
                Load()
        End Select

        If Values.Length > If(Indexed.Contains(Key), 1, 0) And Not Fixed.Contains(Key) And Ram.ContainsKey(Slot) Then
            Dim Part As Integer = If(Key = "vavCfg", Array.IndexOf(VavParts, Values(1)), -1)
            If Part >= 0 Then
                Store(Slot, Values.Skip(2).ToArray(), VavAt(Part))
            Else
                Store(Slot, Values, 0)
            End If
            Ram("flDirty") = "flDirty=1"
        End If
        If Ram.ContainsKey(Slot) Then Return Ram(Slot)
        ' A key the controller does not hold gets no reply.
        Return ""
    End Function

    ' Puts the values into the stored line from field At on, keeping its other fields and its
    ' "key=" or "key= " form. Values beyond the line's field count are dropped.
    Sub Store(ByVal Slot As String, ByVal Values() As String, ByVal At As Integer)
        Dim Line As String = Ram(Slot)
        Dim Head As String = Left(Line, InStr(Line, "=")) & If(Mid(Line, InStr(Line, "=") + 1, 1) = " ", " ", "")
        Dim f() As String = Fields(Line)
        For i = 0 To Math.Min(Values.Length, f.Length - At) - 1
            f(At + i) = Values(i)
        Next
        Ram(Slot) = Head & Join(f, ",").TrimStart()
    End Sub

    Function Fields(ByVal Line As String) As String()
        Return Mid(Line, InStr(Line, "=") + 1).Split(","c)
    End Function
End Module
