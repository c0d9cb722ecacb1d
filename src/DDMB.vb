' Declares the record layout passed to the native DD32.DLL entry points, a shared module-level
' record, and helpers that rebuild whole numbers from the record's split byte fields. Callers fill
' the shared DD record and pass it, sometimes with a byte buffer, to one of the DLL functions,
' then combine numbered byte fields with Add2Bytes or Add4Bytes.
Imports System.Runtime.InteropServices

Module DDMB
#Region " Structures"
<StructLayout(LayoutKind.Sequential)> _
Structure DDRecord
        Dim B1 As String
        Dim B2 As String
        Dim B3 As String
        Dim B4 As String
        Dim Func As Byte
    Dim Rcodelo As Byte
    Dim Rcodehi As Byte
    Dim ExtErr1 As Byte
    Dim ExtErr2 As Byte
    Dim ExtErr3 As Byte
    Dim ExtErr4 As Byte
    Dim ExtErr5 As Byte
    Dim ExtErr6 As Byte
    Dim ExtErrRem As String
    Dim Vers As String 'These next parts are most important, program needs to know what is being returned!
    Dim DongleNumber1 As Byte 
    Dim DongleNumber2 As Byte 
    Dim DongleNumber3 As Byte 
    Dim DongleNumber4 As Byte 
    Dim Sdsn1 As Byte 
    Dim Sdsn2 As Byte
    Dim ProductCode As String
    Dim ProgramName As String
    Dim Execs1 As Byte
    Dim Execs2 As Byte
    Dim ExpDay As Byte
    Dim ExpMonth As Byte
    Dim ExpYear1 As Byte
    Dim ExpYear2 As Byte
    Dim Feature1 As Byte 'The $OPTION array!
    Dim Feature2 As Byte 'The $OPTION array!
    Dim Feature3 As Byte 'The $OPTION array!
    Dim Feature4 As Byte 'The $OPTION array!
    Dim SecureMsg As String
    Dim UpdateNumber1 As Byte
    Dim UpdateNumber2 As Byte
    Dim Flags1 As Byte
    Dim Flags2 As Byte
    Dim DosTime1 As Byte
    Dim DosTime2 As Byte
    Dim DosTime3 As Byte
    Dim DosTime4 As Byte
    Dim Reserved1 As String
    Dim RWOffset1 As Byte
    Dim RWOffset2 As Byte
    Dim RWLength1 As Byte
    Dim RWLength2 As Byte
    Dim NotUsed As String
    Dim NetUsers1 As Byte
    Dim NetUsers2 As Byte
    Dim NetUserData1 As Byte
    Dim NetUserData2 As Byte
    Dim NetUserData3 As Byte
    Dim NetUserData4 As Byte
    Dim Reserved2 As Byte
    Dim USB As Long
    Dim Model As Long
    Dim AlgAnswer As Long
    Dim Reserved3 As Long
    Dim Var1 As Long
    Dim Var2 As Long
    Dim Var3 As Long
    Dim Var4 As Long
    Dim AlgNumber As Long
    Dim DataAreaSize As Long
    Dim ResExpand As String
End Structure

''' <summary>
''' SizeConst fixes the marshalled block at exactly 90 unsigned bytes.
''' </summary>
<StructLayout(LayoutKind.Sequential)> Structure FixedByteArray
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=90, ArraySubType:=UnmanagedType.U1)> _
    Public Data() As Byte
End Structure


#End Region

    ''' <summary>
    ''' Being a module field, this one record instance is shared by every caller in the program.
    ''' </summary>
    Public DD As DDRecord

    Public Declare Function GetAlgVars Lib "DD32.DLL" (ByVal Var1 As Long, ByVal Var2 As Long, ByVal Var3 As Long, ByVal Var4 As Long) As Integer
    Public Declare Function DD32 Lib "DD32.DLL" (ByVal DD As DDRecord) As Integer
    ''' <summary>
    ''' The Alias binds DD32VBString to the same DD32VB export as the next declaration, so one
    ''' native function is called with either a plain byte array or the fixed 90-byte block.
    ''' </summary>
    Public Declare Function DD32VBString Lib "DD32.DLL" Alias "DD32VB" (ByVal DD As DDRecord, ByVal String1() As Byte) As Integer
    Public Declare Function DD32VB Lib "DD32.DLL" (ByVal DD As DDRecord, ByVal Data As FixedByteArray) As Integer

    Function Add2Bytes(ByVal Hi As Byte, ByVal Lo As Byte) As Integer
        ' Byte times Integer widens to Integer, so the result spans 0 to 65535 without overflow,
        ' e.g. Hi=1, Lo=2 gives 258.
        Add2Bytes = (Hi * 256) + Lo
    End Function

    Function Add4Bytes(ByVal HiHi As Byte, ByVal HiLo As Byte, ByVal LoHi As Byte, ByVal LoLo As Byte) As Double
        ' The Double literals keep HiHi up to 255 from overflowing Integer, giving 0 to
        ' 4294967295, e.g. bytes 0,1,0,5 give 65541.
        Add4Bytes = (HiHi * 16777216.0) + (HiLo * 65536.0) + (LoHi * 256.0) + LoLo
    End Function

End Module
