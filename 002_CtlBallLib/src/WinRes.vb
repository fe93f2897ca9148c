''' <summary>
''' The constants are winmm PlaySound flags and can be combined with Or.
''' </summary>
Public Class WinRes
    'Flag Costants for PlaySound API
    Public Const SND_FILENAME As Long = &H20000
    ' name is a file name

    Public Const SND_MEMORY As Long = &H4
    ' name is a memory pointer

    Public Const SND_PURGE As Long = &H40
    ' purge non-static events for task

    Public Const SND_NODEFAULT As Long = &H2
    ' don't play default sound if soundfile not found

    Public Const SND_ALIAS As Long = &H10000
    ' name of INI/WINI.INI entry

    Public Const SND_ASYNC As Long = &H1
    ' play asynchronously

    Public Const SND_RESOURCE As Long = &H40004
    ' name is a resource name

    Declare Auto Function PlaySound Lib "winmm.dll" (ByVal resource As Byte(), ByVal hModule As IntPtr, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' The lamps use this String overload with SND_FILENAME. Auto picks the ANSI or Unicode entry
    ''' point to match the string marshaling.
    ''' </summary>
    Declare Auto Function PlaySound Lib "winmm.dll" (ByVal soundName As String, ByVal hModule As IntPtr, ByVal dwFlags As Integer) As Integer

End Class
