''' <summary>
''' Holds program-wide shared state with no logic of its own: MIDI bytes, verse text, per-word and
''' per-line timing arrays with their counts, BitPerMin values and flags. The arrays have no bounds,
''' so each stays Nothing until something ReDims it.
''' </summary>
Module pubModule

    Public midiByteS() As Byte
    Public playMidiFlag As String
    Public midiname As String

    Public verseStr() As String
    Public verseTStr() As String
    Public UCWord() As Long

    Public TimeAtWord() As Single
    Public AccumTimeAtWord() As Single
    Public TimeAtA() As Integer
    Public TimeAtB() As Integer
    Public TimeAtLine() As String
    Public FirstWordAtLine() As Integer
    Public CWordCnt() As Integer
    Public CWordAtLine() As String
    Public totalLincnt As Integer


    Public totalWords As Integer


    Public BitPerMin As Integer
    Public BitPerMinOLD As Integer

    Public totalverseNr As Integer

    Public MusicPosition As Long

    Public SAMainCloseFlag As Boolean

End Module
