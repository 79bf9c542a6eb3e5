' Provides a note-entry window. Clicking an on-screen key plays the WAV file for that pitch, and
' while REC is checked it appends a note line to TextBox1 and a length line to TextBox2. The
' octave comes from Index, which copies ComboOct, and the length comes from ComboLen, whose item
' order matches lenCodes so the selected index picks the code directly. Music_Load must run before
' any key or rest click, since it fills octwav and lenCodes. ButtonOK wraps both recorded columns
' in a generated 6502-style playback routine named after TextMusicName and inserts it into Form1's
' editor.
Imports System.Runtime.InteropServices

Public Class Music
    ''' <summary>
    ''' With SND_ASYNC, PlaySound returns at once, so a key click does not block the UI, and a new
    ''' call cuts off a sound still playing.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    Private Const SND_ASYNC As Integer = &H1 '/* play asynchronously */

    Public Const MIDIIO_BUFSIZE = 1024  '' バッファの長さ
    Public Const MIDIIO_SYSXNUM = 4    '' 同時に受信できるSYSEXの数
    Public Const MIDIIO_SYSXBUF = 256  '' SYSEXのバッファサイズ

    Public Const MIDIIO_NONE = ""         '' オープンしていないデバイスを表す文字列
    Public Const MIDIIO_DEFAULT = "default"    '' デフォルト設定
    Public Const MIDIIO_MIDIMAPPER = "MIDI Mapper" 'ミダイマッパー再生

    ''' <summary>
    ''' These are thin wrappers over MIDIIO.dll, and the A-suffixed aliases pass device names as
    ''' ANSI strings. MIDIOut_Close is the only one this class calls.
    ''' </summary>
    Declare Function MIDIOut_GetDeviceNum Lib "MIDIIO.dll" () As Long
    Declare Function MIDIOut_GetDeviceName Lib "MIDIIO.dll" Alias "MIDIOut_GetDeviceNameA" _
       (ByVal lID As Long, ByVal pszDeviceName As String, ByVal lLen As Long) As Long
    Declare Function MIDIOut_Open Lib "MIDIIO.dll" Alias "MIDIOut_OpenA" (ByVal pszDeviceName As String) As Long
    Declare Function MIDIOut_Close Lib "MIDIIO.dll" (ByVal pMIDIOut As Long) As Long
    Declare Function MIDIOut_Reopen Lib "MIDIIO.dll" Alias "MIDIOut_ReopenA" (ByVal pMIDIOut As Long, ByVal pszDeviceName As String) As Long
    Declare Function MIDIOut_Reset Lib "MIDIIO.dll" (ByVal pMIDIOut As Long) As Long
    Declare Function MIDIOut_PutMIDIMessage Lib "MIDIIO.dll" _
             (ByVal pMIDIOut As Long, ByRef pMIDIMessage As Byte, ByVal lLen As Long) As Long
    Declare Function MIDIOut_PutByte Lib "MIDIIO.dll" (ByVal pMIDIOut As Long, ByVal bByte As Byte) As Long
    Declare Function MIDIOut_PutBytes Lib "MIDIIO.dll" (ByVal pMIDIOut As Long, ByRef pData As Byte, ByVal lLen As Long) As Long
    Declare Function MIDIOut_GetThisDeviceName Lib "MIDIIO.dll" Alias "MIDIOut_GetThisDeviceNameA" (ByVal pMIDIOut As Long, ByVal pszDeviceName As String, ByVal lLen As Long) As Long

    Declare Function MIDIIn_GetDeviceNum Lib "MIDIIO.dll" () As Long
    Declare Function MIDIIn_GetDeviceName Lib "MIDIIO.dll" Alias "MIDIIn_GetDeviceNameA" _
      (ByVal lID As Long, ByVal pszDeviceName As String, ByVal lLen As Long) As Long
    Declare Function MIDIIn_Open Lib "MIDIIO.dll" Alias "MIDIIn_OpenA" (ByVal pDeviceName As String) As Long
    Declare Function MIDIIn_Close Lib "MIDIIO.dll" (ByVal pMIDIIn As Long) As Long
    Declare Function MIDIIn_Reopen Lib "MIDIIO.dll" Alias "MIDIIn_ReopenA" (ByVal pMIDIIn As Long, ByVal pszDeviceName As String) As Long
    Declare Function MIDIIn_Reset Lib "MIDIIO.dll" (ByVal pMIDIIn As Long) As Long
    Declare Function MIDIIn_GetMIDIMessage Lib "MIDIIO.dll" (ByVal pMIDIIn As Long, ByRef pMIDIMessage As Byte, ByVal lLen As Long) As Long
    Declare Function MIDIIn_GetByte Lib "MIDIIO.dll" (ByVal pMIDIIn As Long, ByRef pByte As Byte) As Long
    Declare Function MIDIIn_GetBytes Lib "MIDIIO.dll" (ByVal pMIDIIn As Long, ByRef pData As Byte, ByVal lLen As Long) As Long
    Declare Function MIDIIn_GetThisDeviceName Lib "MIDIIO.dll" Alias "MIDIIn_GetThisDeviceNameA" (ByVal pMIDIIn As Long, ByVal pszDeviceName As String, ByVal lLen As Long) As Long
    Private pMIDIOut As Long
    ''' <summary>
    ''' WAV paths indexed as [octave row, semitone column]. Load fills rows 0-4 and columns 0-11,
    ''' and that is all a key can reach, because Index tops out at 3 and the upper keys add 1.
    ''' </summary>
    Dim octwav(6, 12) As String
    ''' <summary>
    ''' The octave row used by the keys. It is copied from ComboOct.SelectedIndex only when the
    ''' mouse moves over the form's own surface, and it starts at 0, which matches ComboOct's
    ''' default.
    ''' </summary>
    Dim Index As Integer
    ''' <summary>
    ''' Length codes written to the second column. Each is indexed by ComboLen.SelectedIndex, so its
    ''' order must match the combo's items.
    ''' </summary>
    Dim lenCodes(12) As String

    Public Sub New()
        InitializeComponent()
        ' The 24 key handlers have no Handles clause, so they are attached here. ButtonC's
        ' MouseDown and MouseUp are wired separately through Handles.
        AddHandler ButtonB.Click, AddressOf ButtonB_Click
        AddHandler ButtonA.Click, AddressOf ButtonA_Click
        AddHandler ButtonG.Click, AddressOf ButtonG_Click
        AddHandler ButtonF.Click, AddressOf ButtonF_Click
        AddHandler ButtonE.Click, AddressOf ButtonE_Click
        AddHandler ButtonD.Click, AddressOf ButtonD_Click
        AddHandler ButtonC.Click, AddressOf ButtonC_Click
        AddHandler ButtonAS.Click, AddressOf ButtonAS_Click
        AddHandler ButtonGS.Click, AddressOf ButtonGS_Click
        AddHandler ButtonFS.Click, AddressOf ButtonFS_Click
        AddHandler ButtonDS.Click, AddressOf ButtonDS_Click
        AddHandler ButtonCS.Click, AddressOf ButtonCS_Click
        AddHandler ButtonCS1.Click, AddressOf ButtonCS1_Click
        AddHandler ButtonDS1.Click, AddressOf ButtonDS1_Click
        AddHandler ButtonFS1.Click, AddressOf ButtonFS1_Click
        AddHandler ButtonGS1.Click, AddressOf ButtonGS1_Click
        AddHandler ButtonAS1.Click, AddressOf ButtonAS1_Click
        AddHandler ButtonC1.Click, AddressOf ButtonC1_Click
        AddHandler ButtonD1.Click, AddressOf ButtonD1_Click
        AddHandler ButtonE1.Click, AddressOf ButtonE1_Click
        AddHandler ButtonF1.Click, AddressOf ButtonF1_Click
        AddHandler ButtonG1.Click, AddressOf ButtonG1_Click
        AddHandler ButtonA1.Click, AddressOf ButtonA1_Click
        AddHandler ButtonB1.Click, AddressOf ButtonB1_Click
    End Sub

    ''' <summary>
    ''' Validates the input, terminates both recorded columns, builds a playback routine plus two
    ''' data tables labelled with the song name, and inserts the result into Form1.TextBox1.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim insertPos As Integer
        If ComboLen.Text = "" Or ComboLen.Text = "" Then
            MsgBox("comboboxが記載不十分です")
            Exit Sub
        End If
        ' The song name is required because it becomes the data labels and the operands of the
        ' generated routine.
        If TextMusicName.Text = "" Then
            MsgBox("曲名が記載不十分です")
            Exit Sub
        End If
        ' The generated code tests the -1 terminator with bmi to wrap MusicIndex back to 0. Both
        ' columns get one so their rows stay paired.
        If TextBox1.Text <> "" Or TextBox2.Text <> "" Then
            TextBox1.Text += vbTab + ".db -1" + vbCrLf
            TextBox2.Text += vbTab + ".db -1" + vbCrLf
        End If
        ' The insertion point is the end of the current selection, so selected text is kept and
        ' the block lands after it. For example, a selection starting at 10 with length 5 inserts
        ' at 15.
        insertPos = (Form1.TextBox1.SelectionStart + Form1.TextBox1.SelectionLength)
        Dim str2 As String
        ' Fifteen fragments are joined once by String.Concat. The song name is spliced in at slots
        ' 1, 3, 5, 7 and 11.
        Dim parts As String() = New String(14) {}

        ' Each call of the generated routine increments wait, doubles it with asl, and compares
        ' the result with the length-table entry indexed by MusicIndex. bcs proceeds only when the
        ' doubled count has reached that length; otherwise the code jumps to nosnd2 and returns.
        parts(0) = vbTab + ";--------APU Create MUSIC Data Table Begin------" + vbCrLf + "PlayMYBGM" &
vbCrLf + vbTab + "inc <wait" & vbCrLf + vbTab & "lda <wait" & vbCrLf + vbTab & "asl a" & vbCrLf + vbTab & "ldx MusicIndex" &
vbCrLf + vbTab + ";cmp MLLL,x" + vbCrLf + vbTab + "cmp "
        parts(1) = TextMusicName.Text
        ' Once a length has elapsed, wait is cleared, MusicIndex advances, and the next note byte
        ' is read from the note table.
        parts(2) = "LL, x" & vbCrLf + vbTab & "bcs snd2" & vbCrLf + vbTab & "jmp nosnd2" & vbCrLf & "snd2:" &
vbCrLf + vbTab & "lda #0" & vbCrLf + vbTab & "sta <wait" & vbCrLf + vbTab & "inc <MusicIndex" & vbCrLf + vbTab & "lda <MusicIndex" &
vbCrLf + vbTab + "tax" & vbCrLf + vbTab + "lda "
        parts(3) = TextMusicName.Text
        ' The note is stored in both note and note3, then loaded again so its sign can be tested.
        ' The -1 terminator is $FF, so the negative flag is set.
        parts(4) = ", x" + vbCrLf + vbTab + "sta <note" + vbCrLf + vbTab + "sta <note3" + vbCrLf + vbTab + "lda "
        parts(5) = TextMusicName.Text
        ' A negative byte resets MusicIndex to 0 so the tune loops. Either way vol is set to $FF
        ' and SoundPlay and SoundPlay3 are called.
        parts(6) = ", x" & vbCrLf + vbTab & ";lda ROMANCE,x" & vbCrLf + vbTab & ";lda <MusicIndex" &
vbCrLf + vbTab + "bmi .reset2" + vbCrLf + vbTab + "jmp .noreset" + vbCrLf + ".reset2" + vbCrLf + vbTab + "lda #0" + vbCrLf + vbTab + "sta < MusicIndex" + vbCrLf + ".noreset" &
vbCrLf + vbTab & ";lda #8" & vbCrLf + vbTab & "lda #$FF" & vbCrLf + vbTab & "sta <vol" & vbTab & ";volは$4000に与える値" &
vbCrLf + vbTab + "jsr SoundPlay" + vbCrLf + vbTab + "jsr SoundPlay3" + vbCrLf + vbTab + ";jsr SoundPlay4" + vbCrLf + "nosnd2" + vbCrLf + ".skip" + vbCrLf + vbTab + "rts" + vbCrLf + vbTab + ";--------APU Create MUSIC Data Table End--------" + vbCrLf
        ' Data labels follow the routine: the name alone heads TextBox1's notes, and the name plus
        ' LL heads TextBox2's lengths, matching the operands above. With the name SONG, the
        ' routine reads cmp SONGLL, x and lda SONG, x, and the tables are SONG: and SONGLL:.
        parts(7) = TextMusicName.Text
        parts(8) = ":  " & vbTab
        parts(9) = TextBox1.Text
        parts(10) = vbCrLf
        parts(11) = TextMusicName.Text
        parts(12) = "LL:  " & vbTab
        parts(13) = TextBox2.Text
        parts(14) = vbCrLf

        str2 = String.Concat(parts)

        ' Insert returns a new string, so the whole Text is replaced and the old caret position is
        ' lost; it is restored next.
        Form1.TextBox1.Text = Form1.TextBox1.Text.Insert(insertPos, str2)

        ' The caret goes to the start of the inserted block and is scrolled into view.
        Form1.TextBox1.Select(insertPos, 0)
        Form1.TextBox1.Focus()
        Form1.TextBox1.ScrollToCaret()
        ' This window and NesProc are hidden rather than closed, so their controls keep their
        ' contents.
        Me.Hide()
        NesProc.Hide()
    End Sub

    Private Sub Music_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
    End Sub

    Private Sub Music_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MIDIOut_Close(pMIDIOut)
    End Sub

    Private Sub Music_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each row is an octave, from C2 at row 0 to B6 at row 4, and each column is a semitone
        ' counted from C. Sharps carry a + suffix. The relative paths resolve against the current
        ' working directory.
        octwav(0, 0) = ".\octwav\C2.wav"
        octwav(0, 1) = ".\octwav\C2+.wav"
        octwav(0, 2) = ".\octwav\D2.wav"
        octwav(0, 3) = ".\octwav\D2+.wav"
        octwav(0, 4) = ".\octwav\E2.wav"
        octwav(0, 5) = ".\octwav\F2.wav"
        octwav(0, 6) = ".\octwav\F2+.wav"
        octwav(0, 7) = ".\octwav\G2.wav"
        octwav(0, 8) = ".\octwav\G2+.wav"
        octwav(0, 9) = ".\octwav\A2.wav"
        octwav(0, 10) = ".\octwav\A2+.wav"
        octwav(0, 11) = ".\octwav\B2.wav"
        octwav(1, 0) = ".\octwav\C3.wav"
        octwav(1, 1) = ".\octwav\C3+.wav"
        octwav(1, 2) = ".\octwav\D3.wav"
        octwav(1, 3) = ".\octwav\D3+.wav"
        octwav(1, 4) = ".\octwav\E3.wav"
        octwav(1, 5) = ".\octwav\F3.wav"
        octwav(1, 6) = ".\octwav\F3+.wav"
        octwav(1, 7) = ".\octwav\G3.wav"
        octwav(1, 8) = ".\octwav\G3+.wav"
        octwav(1, 9) = ".\octwav\A3.wav"
        octwav(1, 10) = ".\octwav\A3+.wav"
        octwav(1, 11) = ".\octwav\B3.wav"
        octwav(2, 0) = ".\octwav\C4.wav"
        octwav(2, 1) = ".\octwav\C4+.wav"
        octwav(2, 2) = ".\octwav\D4.wav"
        octwav(2, 3) = ".\octwav\D4+.wav"
        octwav(2, 4) = ".\octwav\E4.wav"
        octwav(2, 5) = ".\octwav\F4.wav"
        octwav(2, 6) = ".\octwav\F4+.wav"
        octwav(2, 7) = ".\octwav\G4.wav"
        octwav(2, 8) = ".\octwav\G4+.wav"
        octwav(2, 9) = ".\octwav\A4.wav"
        octwav(2, 10) = ".\octwav\A4+.wav"
        octwav(2, 11) = ".\octwav\B4.wav"
        octwav(3, 0) = ".\octwav\C5.wav"
        octwav(3, 1) = ".\octwav\C5+.wav"
        octwav(3, 2) = ".\octwav\D5.wav"
        octwav(3, 3) = ".\octwav\D5+.wav"
        octwav(3, 4) = ".\octwav\E5.wav"
        octwav(3, 5) = ".\octwav\F5.wav"
        octwav(3, 6) = ".\octwav\F5+.wav"
        octwav(3, 7) = ".\octwav\G5.wav"
        octwav(3, 8) = ".\octwav\G5+.wav"
        octwav(3, 9) = ".\octwav\A5.wav"
        octwav(3, 10) = ".\octwav\A5+.wav"
        octwav(3, 11) = ".\octwav\B5.wav"
        octwav(4, 0) = ".\octwav\C6.wav"
        octwav(4, 1) = ".\octwav\C6+.wav"
        octwav(4, 2) = ".\octwav\D6.wav"
        octwav(4, 3) = ".\octwav\D6+.wav"
        octwav(4, 4) = ".\octwav\E6.wav"
        octwav(4, 5) = ".\octwav\F6.wav"
        octwav(4, 6) = ".\octwav\F6+.wav"
        octwav(4, 7) = ".\octwav\G6.wav"
        octwav(4, 8) = ".\octwav\G6+.wav"
        octwav(4, 9) = ".\octwav\A6.wav"
        octwav(4, 10) = ".\octwav\A6+.wav"
        octwav(4, 11) = ".\octwav\B6.wav"

        ' The order must match lenNames below, because ButtonRest and PlayNote index lenCodes with
        ' ComboLen.SelectedIndex. For example, index 4, the dotted quarter, gives L4_.
        lenCodes(0) = "L1"
        lenCodes(1) = "L2"
        lenCodes(2) = "L2_"
        lenCodes(3) = "L4"
        lenCodes(4) = "L4_"
        lenCodes(5) = "L8"
        lenCodes(6) = "L8_"
        lenCodes(7) = "L16"
        lenCodes(8) = "L16_"
        lenCodes(9) = "L32"
        lenCodes(10) = "L32_"
        lenCodes(11) = "L64"

        Dim lenNames() As String = New String(12) {}
        lenNames(0) = "一分音符"
        lenNames(1) = "二分音符"
        lenNames(2) = "符点二分音符"
        lenNames(3) = "四分音符"
        lenNames(4) = "符点四分音符"
        lenNames(5) = "八分音符"
        lenNames(6) = "符点八分音符"
        lenNames(7) = "１６分音符"
        lenNames(8) = "符点１６分音符"
        lenNames(9) = "３２分音符"
        lenNames(10) = "符点３２分音符"
        lenNames(11) = "６４分音符"
        Dim i As Integer
        ' Only indices 0-11 are added, so SelectedIndex always lands on a filled entry of
        ' lenCodes.
        For i = 0 To 11
            ComboLen.Items.Add(lenNames(i))
        Next i

        Dim octNames() As String = New String(7) {}

        octNames(0) = "0"
        octNames(1) = "1"
        octNames(2) = "2"
        octNames(3) = "3"

        ' Four octave choices keep Index + 1 at most 4, the last row that Load fills.
        For i = 0 To 3
            ComboOct.Items.Add(octNames(i))
        Next i
        ' The defaults are octave 0 and index 3, the quarter note, which records as L4.
        ComboOct.SelectedIndex = 0
        ComboLen.SelectedIndex = 3

    End Sub

    Private Sub Music_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Index = ComboOct.SelectedIndex
    End Sub

    Private Sub CheckRec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckRec.CheckedChanged
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' Both columns are cleared together so that note rows and length rows stay paired.
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub ButtonRest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRest.Click
        ' A rest is recorded only in REC mode. It pairs REST with the current length code, keeping
        ' both columns the same length.
        If CheckRec.Checked = True Then
            TextBox1.Text += vbTab + ".db REST" & vbCrLf
            TextBox2.Text += vbTab + ".db " + lenCodes(ComboLen.SelectedIndex) + vbCrLf
        End If
    End Sub

    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer1.Enabled = True
    End Sub

    Private Sub ButtonC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonC.MouseDown
    End Sub

    Private Sub ButtonC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonC.MouseUp
    End Sub

    Private Sub ComboOct_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboOct.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Plays octwav(row, col) and, while REC is checked, records the note and the current length
    ''' as ButtonRest does. The note is written as Sound writes it: the name, then "+12" per row.
    ''' </summary>
    Private Sub PlayNote(ByVal row As Integer, ByVal col As Integer)
        ' The sound plays even when REC is off, so the keys also work as a preview.
        PlaySound(octwav(row, col), 0, SND_ASYNC)
        If CheckRec.Checked = True Then
            ' Column order follows octwav's semitone order from C. For example, row 2, column 3
            ' plays D4+.wav and records RES+12+12, with L4 at the default length index 3.
            Dim noteNames() As String = {"DO", "DOS", "RE", "RES", "MI", "FA", "FAS", "SO", "SOS", "RA", "RAS", "SI"}
            Dim note As String = noteNames(col)
            ' Each octave above row 0 adds one +12 suffix, so row 0 records the bare name and row
            ' 4 records four suffixes.
            For k As Integer = 1 To row
                note = note & "+12"
            Next
            TextBox1.Text += vbTab + ".db " + note + vbCrLf
            TextBox2.Text += vbTab + ".db " + lenCodes(ComboLen.SelectedIndex) + vbCrLf
        End If
    End Sub

    ' The keys whose names end in 1 play the chosen octave (row Index); the others play the octave above.
    Private Sub ButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 0)
    End Sub

    Private Sub ButtonCS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 1)
    End Sub

    Private Sub ButtonD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 2)
    End Sub

    Private Sub ButtonDS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 3)
    End Sub

    Private Sub ButtonE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 4)
    End Sub

    Private Sub ButtonF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 5)
    End Sub

    Private Sub ButtonFS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 6)
    End Sub

    Private Sub ButtonG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 7)
    End Sub

    Private Sub ButtonGS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 8)
    End Sub

    Private Sub ButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 9)
    End Sub

    Private Sub ButtonAS1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 10)
    End Sub

    Private Sub ButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index, 11)
    End Sub

    Private Sub ButtonC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With Index at 3, the upper keys reach row 4; here that is octwav(4, 0), C6.wav, recorded
        ' as DO+12+12+12+12.
        PlayNote(Index + 1, 0)
    End Sub

    Private Sub ButtonCS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 1)
    End Sub

    Private Sub ButtonD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 2)
    End Sub

    Private Sub ButtonDS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 3)
    End Sub

    Private Sub ButtonE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 4)
    End Sub

    Private Sub ButtonF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 5)
    End Sub

    Private Sub ButtonFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 6)
    End Sub

    Private Sub ButtonG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 7)
    End Sub

    Private Sub ButtonGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 8)
    End Sub

    Private Sub ButtonA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 9)
    End Sub

    Private Sub ButtonAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 10)
    End Sub

    Private Sub ButtonB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlayNote(Index + 1, 11)
    End Sub
End Class
