' Stand-in for the data logger, not the real device. It speaks the logger protocol of
' shared/design.md part 2 over a serial line (a pseudo-terminal made by start-logger.sh):
' 8-byte command frames in, text answers and 70-byte frames out.
' Usage: mono LoggerStandIn.exe SERIAL_NUMBER PORT_PATH
' Each reading's values are worked out from its time t (seconds since 1.1.2000):
'   activity = t Mod 50, temperature raw = 5470 + (t \ 60) Mod 1000 (x 0.01 - 39.7 degrees C),
'   humidity = 400 + t Mod 300 (0.1 %), light = ((t \ 3600) Mod 24) * 40 Lux,
'   external volt = 3000 + t Mod 100 mV, weight CH1 = 250 + t Mod 50, CH2 = 300 + t Mod 70 (0.1 g).
Module LoggerStandIn

    ReadOnly Clock_origin As New DateTime(2000, 1, 1, 0, 0, 0)

    Dim Port As SerialPort
    Dim Serial_number As String
    Dim Clock_set_value As Long
    Dim Clock_set_at As DateTime
    Dim Config_word As Integer = 63
    Dim Interval_s As Integer = 240
    Dim Granularity_s As Integer = 1
    Dim Battery_percent As Integer = 87
    Dim Memory_readings As Integer = 4000
    Dim Log_start As Long
    Dim Alias_chars As Char() = "STANDIN".PadRight(16).ToCharArray()

    Sub Main(ByVal Args As String())
        Serial_number = Args(0)
        Clock_set_value = CLng((Now - Clock_origin).TotalSeconds)
        Clock_set_at = Now

        Port = New SerialPort(Args(1), 9600, Parity.None, 8, StopBits.One)
        Port.ReadTimeout = 200
        Port.Open()
        Console.WriteLine("logger " & Serial_number & " on " & Args(1) & ", baud 9600")

        Dim Frame(7) As Byte
        Dim Count As Integer
        Do
            Try
                Count += Port.Read(Frame, Count, 8 - Count)
            Catch ex As TimeoutException
                Count = 0
            End Try
            If Count = 8 Then
                Handle_frame(Frame)
                Count = 0
            End If
        Loop
    End Sub

    Function Clock_now() As Long
        Return Clock_set_value + CLng(Math.Floor((Now - Clock_set_at).TotalSeconds))
    End Function

    Function Stored_readings() As Integer
        If Log_start = 0 OrElse Clock_now() < Log_start Then Return 0
        Return CInt(Math.Min(Memory_readings, (Clock_now() - Log_start) \ Interval_s))
    End Function

    Sub Handle_frame(ByVal Frame As Byte())
        Dim Sum As Integer = CInt(Frame(0)) + Frame(1) + Frame(2) + Frame(3) + Frame(4) + Frame(5)
        Dim Value As Long = CLng(Frame(2)) * 16777216 + Frame(3) * 65536 + Frame(4) * 256 + Frame(5)
        Console.WriteLine("frame " & String.Join(" ", Frame))

        If Frame(0) <> 1 OrElse Sum <> Frame(6) + Frame(7) * 256 Then
            Answer_text("ERR")
            Return
        End If

        Select Case Frame(1)
            Case 58
                Send_frame(Status_payload())
            Case 36
                Clock_set_value = Value
                Clock_set_at = Now
                Answer_text("OK")
            Case 60
                Log_start = If(Value = 0, Clock_now(), Value)
                Answer_text("OK")
            Case 64
                Modify_eeprom(Frame)
                Answer_text("OK")
            Case 38
                For Reading_no As Integer = 1 To Stored_readings()
                    Send_frame(Record_payload(Reading_no))
                Next
                Answer_text("END")
            Case 40
                Log_start = 0
                Answer_text("OK")
            Case 42
                Answer_text("OK")
                Threading.Thread.Sleep(100)
                Port.BaudRate = If(Frame(2) = 1, 115200, 9600)
                Console.WriteLine("baud " & Port.BaudRate)
            Case Else
                Answer_text("ERR")
        End Select
    End Sub

    Sub Modify_eeprom(ByVal Frame As Byte())
        Dim Value16 As Integer = Frame(3) * 256 + Frame(4)
        Select Case Frame(2)
            Case 1
                Config_word = Value16
            Case 2
                Interval_s = Value16
            Case 3
                Granularity_s = Value16
            Case 16 To 21
                For Char_no As Integer = 0 To 2
                    Dim Position As Integer = (Frame(2) - 16) * 3 + Char_no
                    If Position < 16 Then Alias_chars(Position) = If(Frame(3 + Char_no) = 0, " "c, Chr(Frame(3 + Char_no)))
                Next
        End Select
    End Sub

    ' Puts a value into the payload, high byte first, at 1-based frame position Position
    Sub Put_value(ByVal Payload As Byte(), ByVal Position As Integer, ByVal Value As Long, ByVal Length As Integer)
        For Byte_no As Integer = 0 To Length - 1
            Payload(Position - 1 + Byte_no) = CByte((Value >> (8 * (Length - 1 - Byte_no))) And 255)
        Next
    End Sub

    Function Status_payload() As Byte()
        Dim Payload(69) As Byte
        Dim Clock As Long = Clock_now()
        Payload(2) = Asc("#")
        For Char_no As Integer = 0 To 6
            Payload(5 + 2 * Char_no) = Asc(Serial_number(Char_no))
        Next
        Payload(19) = Asc("@")
        For Byte_no As Integer = 0 To 3
            Payload(20 + 2 * Byte_no) = CByte((Clock >> (8 * (3 - Byte_no))) And 255)
        Next
        Put_value(Payload, 28, Config_word, 2)
        Put_value(Payload, 30, Interval_s, 2)
        Put_value(Payload, 32, Granularity_s, 2)
        Put_value(Payload, 34, Battery_percent, 1)
        Put_value(Payload, 35, Stored_readings(), 2)
        Put_value(Payload, 37, Log_start, 4)
        For Char_no As Integer = 0 To 15
            Payload(40 + Char_no) = Asc(Alias_chars(Char_no))
        Next
        Put_value(Payload, 57, Memory_readings, 2)
        Return Payload
    End Function

    Function Record_payload(ByVal Reading_no As Integer) As Byte()
        Dim Payload(69) As Byte
        Dim t As Long = Log_start + CLng(Reading_no) * Interval_s
        Put_value(Payload, 3, Reading_no, 2)
        Put_value(Payload, 5, t, 4)
        Put_value(Payload, 9, If((Config_word And 4) <> 0, t Mod 50, 0), 2)
        Put_value(Payload, 11, If((Config_word And 32) <> 0, 5470 + (t \ 60) Mod 1000, 0), 2)
        Put_value(Payload, 13, If((Config_word And 16) <> 0, 400 + t Mod 300, 0), 2)
        Put_value(Payload, 15, If((Config_word And 8) <> 0, ((t \ 3600) Mod 24) * 40, 0), 2)
        Put_value(Payload, 17, If((Config_word And 64) <> 0, 3000 + t Mod 100, 0), 2)
        Put_value(Payload, 19, If((Config_word And 128) <> 0, 250 + t Mod 50, 0), 2)
        Put_value(Payload, 21, If((Config_word And 128) <> 0, 300 + t Mod 70, 0), 2)
        Return Payload
    End Function

    ' Frames the payload: { and logger number 1 first, then the sum of bytes 1-65 (LSB first) and }
    Sub Send_frame(ByVal Payload As Byte())
        Payload(0) = 123
        Payload(1) = 1
        Dim Sum As Long
        For Position As Integer = 0 To 64
            Sum += Payload(Position)
        Next
        Payload(65) = CByte(Sum And 255)
        Payload(66) = CByte((Sum >> 8) And 255)
        Payload(67) = CByte((Sum >> 16) And 255)
        Payload(68) = CByte((Sum >> 24) And 255)
        Payload(69) = 125
        Port.Write(Payload, 0, 70)
    End Sub

    Sub Answer_text(ByVal Text As String)
        Port.Write(Text & vbCrLf)
        Console.WriteLine("answer " & Text)
    End Sub

End Module
