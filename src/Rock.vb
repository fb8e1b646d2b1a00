' Checks for a Rockey2 USB key through ROCKEY2.DLL and sets the shared Demover flag. Sprawdz_ROCK
' calls RY2_Find, then RY2_Open with a fixed user ID. It then reads data block 1 with RY2_Read,
' scans the start of that block for a fixed marker string and finally calls RY2_Close. No key, a
' failed open or a missing marker shows a critical MsgBl message and leaves Demover True. Only a
' found marker sets it False. The constants name the DLL's return codes.
Imports VB = Microsoft.VisualBasic

Module Rock
    Public Const HID_MODE As Short = -1
    Public Const RY2ERR_SUCCESS As Short = &H0
    ''' <summary>
    ''' Error codes share the high 16 bits A010 and differ in the low 16 bits; as Integer hex
    ''' literals they are negative values.
    ''' </summary>
    Public Const RY2ERR_NO_SUCH_DEVICE As Integer = &HA0100001
    Public Const RY2ERR_NOT_OPENED_DEVICE As Integer = &HA0100002
    Public Const RY2ERR_WRONG_UID As Integer = &HA0100003
    Public Const RY2ERR_WRONG_INDEX As Integer = &HA0100004
    Public Const RY2ERR_TOO_LONG_SEED As Integer = &HA0100005
    Public Const RY2ERR_WRITE_PROTECT As Integer = &HA0100006
    Public Const RY2ERR_OPEN_DEVICE As Integer = &HA0100007
    Public Const RY2ERR_READ_REPORT As Integer = &HA0100008
    Public Const RY2ERR_WRITE_REPORT As Integer = &HA0100009
    Public Const RY2ERR_SETUP_DI_GET_DEVICE_INTERFACE_DETAIL As Integer = &HA010000A
    Public Const RY2ERR_GET_ATTRIBUTES As Integer = &HA010000B
    Public Const RY2ERR_GET_PREPARSED_DATA As Integer = &HA010000C
    Public Const RY2ERR_GETCAPS As Integer = &HA010000D
    Public Const RY2ERR_FREE_PREPARSED_DATA As Integer = &HA010000E
    Public Const RY2ERR_FLUSH_QUEUE As Integer = &HA010000F
    Public Const RY2ERR_SETUP_DI_CLASS_DEVS As Integer = &HA0100010
    Public Const RY2ERR_GET_SERIAL As Integer = &HA0100011
    Public Const RY2ERR_GET_PRODUCT_STRING As Integer = &HA0100012
    Public Const RY2ERR_TOO_LONG_DEVICE_DETAIL As Integer = &HA0100013
    Public Const RY2ERR_UNKNOWN_DEVICE As Integer = &HA0100020
    Public Const RY2ERR_VERIFY As Integer = &HA0100021
    Public Const RY2ERR_UNKNOWN_ERROR As Integer = &HA010FFFF

    Declare Function RY2_Find Lib "ROCKEY2.DLL" () As Integer
    Declare Function RY2_Open Lib "ROCKEY2.DLL" (
    ByVal mode As Integer,
    ByVal uid As Integer,
    ByRef hid As Integer) _
    As Integer
    Declare Sub RY2_Close Lib "ROCKEY2.DLL" (
    ByVal handle As Integer)
    Declare Function RY2_GenUID Lib "ROCKEY2.DLL" (
    ByVal handle As Integer,
    ByRef uid As Integer,
    ByVal seed As String,
    ByVal isProtect As Integer) _
    As Integer
    Declare Function RY2_Read Lib "ROCKEY2.DLL" (
    ByVal handle As Integer,
    ByVal block_index As Integer,
    ByVal buffer512 As String) _
    As Integer
    Declare Function RY2_Write Lib "ROCKEY2.DLL" (
    ByVal handle As Integer,
    ByVal block_index As Integer,
    ByVal buffer512 As String) _
    As Integer
    Public Sub Sprawdz_ROCK()
        'Po uruchomieniu sprawdza, czy jest podłączony klucz Rockey2.
        'Jeśli go nie ma lub nie zawiera właściwego oznaczenia,
        'program działa w wersji demo (Demover = True)
        Dim nf As Object
        Dim m_handle As Integer
        Dim index As String
        Dim Index1 As Short
        Dim s As String
        Dim nf1 As Object
        Dim LunV As String
        Dim StrV As String
        Dim nx2, nx3 As Integer

        nf = RY2_Find()
        ' A result below 1 is treated as no key present.
        If nf < 1 Then
            MsgBox(MsgBl(26), MsgBoxStyle.Critical, "NosPla 1.5")
            Demover = True
            Exit Sub
        End If
        LunV = "1167798631"
        Dim Index8 As Integer = Int(CDbl(LunV))
        ' A negative result counts as a failed open. Otherwise nf, copied to nf1, is what the read
        ' and close calls receive as the handle, while m_handle is filled ByRef.
        nf = RY2_Open(1, Index8, m_handle)
        If nf < 0 Then
            MsgBox(MsgBl(27), MsgBoxStyle.Critical, "NosPla 1.5")
            Demover = True
            Exit Sub
        End If
        nf1 = nf
        '****************************
        'Odczytaj Rockey2: 1. blok
        '*****************************
        index = "1"
        Index1 = Int(CDbl(index))
        ' The buffer is pre-filled with 512 null characters so the DLL has room for a whole block;
        ' only the first 100 characters are searched afterwards.
        s = New String(Chr(0), 512)
        nf = RY2_Read(nf1, Index1, s)
        StrV = Left$(s, 100)

        '*****************************
        'Koniec odczytaj Rockey2
        '*****************************
        LunV = "NosPla150"
        nx2 = Len(LunV)
        ' nx3 limits the start positions tried. With the 100-character prefix and a 9-character
        ' marker it is 91, so Mid$ compares at positions 1 through 91.
        nx3 = Len(StrV) - nx2
        For ix = 1 To nx3
            If LunV = Mid$(StrV, ix, nx2) Then
                Demover = False
                ' The jump skips the failure message and demo flag and goes straight to the close
                ' call.
                GoTo xxx3
            End If
        Next
        MsgBox(MsgBl(27), MsgBoxStyle.Critical, "NosPla 1.5")
        Demover = True
xxx3:
        ' Both the match and no-match paths reach this close; the earlier exits return before any
        ' handle is used.
        Call RY2_Close(nf1)
    End Sub

End Module
