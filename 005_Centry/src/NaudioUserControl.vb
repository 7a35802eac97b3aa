' Plays a WAV stream inside a user control by cutting its sample data into 30 MiB pieces, wrapping
' each piece in a copy of the source header with its length field rewritten, and handing one piece
' at a time to an NAudio WaveOut player. LoadFile scans every piece once to total the duration and
' converted byte count, draws the whole waveform into a bitmap, then loads piece 0. Timer1 ticks
' call DisplayProgress, which maps the position onto a 0–10000 slider scale and switches pieces
' when playback crosses a boundary, and WaveFormProgress, which moves the cursor line. Seeking
' from the slider or the waveform picture uses the same piece arithmetic, which treats every piece
' but the last as lasting FirstChunkTime. FileStream2, HeaderSize, CurrentChunk and the audio
' reader are shared by all these paths, so the piece-building methods rely on LoadFile having set
' them first.
Imports NAudio.Wave
Imports NAudio.Gui
Imports System.IO

Public Class NaudioUserControl
    ''' <summary>
    ''' Decides which of the play, pause and stop buttons the PlayerStatus setter enables; NONE is
    ''' the state before any file has loaded.
    ''' </summary>
    Public Enum PLAYER_STATUS
        NONE = 0
        STOPPED = 1
        PLAYING = 2
        PAUSED = 3
    End Enum

    ''' <summary>
    ''' Each event is raised only when a player exists, after the matching action has already
    ''' switched the player and PlayerStatus.
    ''' </summary>
    Public Event OnPlay(source As Object, e As System.EventArgs)
    Public Event OnPause(source As Object, e As System.EventArgs)
    Public Event OnStop(source As Object, e As System.EventArgs)


    ''' <summary>
    ''' At runtime, setting a file name reads the whole file into memory and loads it at once; in
    ''' the designer only the value is kept, and the property is hidden from the property grid.
    ''' </summary>
    Private _AudioFileName As String
    <ComponentModel.Browsable(False)>
    Public Property AudioFileName() As String
        Get
            Return _AudioFileName
        End Get
        Set(ByVal value As String)
            _AudioFileName = value
            If DesignMode = False Then LoadFile(value)
        End Set
    End Property

    ''' <summary>
    ''' Uses the same loading path as AudioFileName but for a caller-supplied stream, which is kept
    ''' in FileStream2 and re-read later, so it must stay open and seekable while the control uses
    ''' it.
    ''' </summary>
    Private _AudioFileStream As IO.Stream
    <ComponentModel.Browsable(False)>
    Public Property AudioFileStream() As System.IO.Stream
        Get
            Return _AudioFileStream
        End Get
        Set(ByVal value As System.IO.Stream)
            _AudioFileStream = value
            If DesignMode = False Then LoadFile(value)
        End Set
    End Property

    ''' <summary>
    ''' Holds the most recently built single-piece WAV: a header copy, a rewritten length and one
    ''' piece of sample bytes.
    ''' </summary>
    Private _ChunkStream As IO.Stream
    Public Property ChunkStream() As System.IO.Stream
        Get
            Return _ChunkStream
        End Get
        Set(ByVal value As System.IO.Stream)
            _ChunkStream = value
        End Set
    End Property

    ''' <summary>
    ''' The complete source stream; LoadChunk, Stop and DrawWaveForm reposition and read it each
    ''' time a piece is rebuilt, and a failed load sets it back to Nothing.
    ''' </summary>
    Private _FileStream2 As IO.Stream
    Public Property FileStream2() As System.IO.Stream
        Get
            Return _FileStream2
        End Get
        Set(ByVal value As System.IO.Stream)
            _FileStream2 = value
        End Set
    End Property

    Private _FileName As String
    Public Property FileName() As String
        Get
            Return _FileName
        End Get
        Set(ByVal value As String)
            _FileName = value
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides WavePanel at the moment the flag is stored.
    ''' </summary>
    Private _WaveFormVisible As Boolean = True
    Public Property WaveFormVisible() As Boolean
        Get
            Return _WaveFormVisible
        End Get
        Set(ByVal value As Boolean)
            _WaveFormVisible = value
            WavePanel.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Total byte count of all pieces after WaveChannel32 conversion, summed by LoadFile;
    ''' DrawWaveForm divides it by the picture width to get bytes per pixel.
    ''' </summary>
    Private WaveRead_ As Long = 1
    Private Property WaveRead() As Long
        Get
            Return WaveRead_
        End Get
        Set(ByVal value As Long)
            WaveRead_ = value
        End Set
    End Property

    ''' <summary>
    ''' Header length taken from the source (44 or 46, as LoadFile detects); the header copy used
    ''' for every piece is this minus 4, because the last 4 bytes are replaced by each piece's own
    ''' length.
    ''' </summary>
    Private HeaderSize_ As Int32 = 0
    Private Property HeaderSize() As Long
        Get
            Return HeaderSize_
        End Get
        Set(ByVal value As Long)
            HeaderSize_ = value
        End Set
    End Property

    Private DrawPoint_ As Int32
    Private Property DrawPoint() As Int32
        Get
            Return DrawPoint_
        End Get
        Set(ByVal value As Int32)
            DrawPoint_ = value
        End Set
    End Property

    ''' <summary>
    ''' Number of pieces counted by LoadFile; ChunkCount - 1 is the index of the last piece.
    ''' </summary>
    Private _ChunkCount As Int32 = 0
    Private Property ChunkCount() As Int32
        Get
            Return _ChunkCount
        End Get
        Set(ByVal value As Int32)
            _ChunkCount = value
        End Set
    End Property

    ''' <summary>
    ''' Running byte offset used only while DrawWaveForm walks the pieces, so each piece's samples
    ''' are drawn after the previous ones; it must be 0 before a redraw starts.
    ''' </summary>
    Private _TotalBufferLength As Int64 = 0
    Private Property TotalBufferLength() As Int64
        Get
            Return _TotalBufferLength
        End Get
        Set(ByVal value As Int64)
            _TotalBufferLength = value
        End Set
    End Property

    ''' <summary>
    ''' Sum of every piece's duration in ticks; it is the whole time scale for the label, the slider
    ''' and the waveform cursor.
    ''' </summary>
    Private _TotalTime As Int64
    Private Property TotalTime() As Int64
        Get
            Return _TotalTime
        End Get
        Set(ByVal value As Int64)
            _TotalTime = value
        End Set
    End Property

    Private _FirstChunkTime As Int64
    Private Property FirstChunkTime() As Int64
        Get
            Return _FirstChunkTime
        End Get
        Set(ByVal value As Int64)
            _FirstChunkTime = value
        End Set
    End Property

    ''' <summary>
    ''' Duration of the final piece from LoadFile's scan; LastChunkTime / FirstChunkTime is the
    ''' fraction of a full piece that the tail adds in every piece-index calculation.
    ''' </summary>
    Private _LastChunkTime As Int64
    Private Property LastChunkTime() As Int64
        Get
            Return _LastChunkTime
        End Get
        Set(ByVal value As Int64)
            _LastChunkTime = value
        End Set
    End Property

    ''' <summary>
    ''' Index of the piece held by audio and player; that piece starts at HeaderSize + CurrentChunk
    ''' × 31457280 in FileStream2.
    ''' </summary>
    Private _CurrentChunk As Int32
    Private Property CurrentChunk() As Int32
        Get
            Return _CurrentChunk
        End Get
        Set(ByVal value As Int32)
            _CurrentChunk = value
        End Set
    End Property

    ''' <summary>
    ''' Piece index computed from a slider value or pixel position, compared with CurrentChunk to
    ''' decide whether a reload is needed.
    ''' </summary>
    Private _NextChunk As Int32
    Private Property NextChunk() As Int32
        Get
            Return _NextChunk
        End Get
        Set(ByVal value As Int32)
            _NextChunk = value
        End Set
    End Property

    ''' <summary>
    ''' The unmarked waveform bitmap; DrawLine clones it for every cursor update and never disposes
    ''' it.
    ''' </summary>
    Private _WaveFormImage As Image
    Private Property WaveFormImage() As Image
        Get
            Return _WaveFormImage
        End Get
        Set(ByVal value As Image)
            _WaveFormImage = value
        End Set
    End Property

    Private _PlayerStatus As PLAYER_STATUS = PLAYER_STATUS.NONE
    Public Property PlayerStatus() As PLAYER_STATUS
        Get
            Return _PlayerStatus
        End Get
        Set(ByVal value As PLAYER_STATUS)
            _PlayerStatus = value
            ' Exceptions raised while updating the buttons go to Errors.Message instead of
            ' reaching the caller.
            Try
                If _PlayerStatus = PLAYER_STATUS.NONE Then
                    pb_play.Enabled = False
                    pb_stop.Enabled = False
                    pb_pause.Enabled = False
                ElseIf _PlayerStatus = PLAYER_STATUS.PLAYING Then
                    pb_play.Enabled = False
                    pb_stop.Enabled = True
                    pb_pause.Enabled = True
                ElseIf _PlayerStatus = PLAYER_STATUS.PAUSED Then
                    pb_pause.Enabled = False
                    pb_play.Enabled = True
                    ' When paused, Stop is enabled only if the current piece's position is past 0.
                    If audio.Position = 0 Then
                        pb_stop.Enabled = False
                    Else
                        pb_stop.Enabled = True
                    End If
                ElseIf _PlayerStatus = PLAYER_STATUS.STOPPED Then
                    pb_stop.Enabled = False
                    pb_pause.Enabled = False
                    pb_play.Enabled = True
                End If

            Catch ex As Exception
                Errors.Message(ex, True)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Bytes of converted audio per waveform pixel, set by DrawWaveForm.
    ''' </summary>
    Private xScale As Decimal = Nothing
    Private WithEvents player As IWavePlayer = Nothing
    Private WithEvents x As WaveformPainter
    ''' <summary>
    ''' Reader for the current piece only, so its CurrentTime is a position within that piece, not
    ''' within the file.
    ''' </summary>
    Private audio As WaveChannel32 = Nothing
    Private bTimerChanging As Boolean = False
    Dim iByteLength As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' Clears the track caption outside the designer.
        If DesignMode = False Then lblTrackName.Text = ""

    End Sub

    ''' <summary>
    ''' Empty paths are ignored. The file is copied whole into a MemoryStream inside Using, so the
    ''' file handle is closed before the stream overload works on the in-memory copy.
    ''' </summary>
    Private Sub LoadFile(ByVal FilePath As String)
        If FilePath <> "" Then
            FileName = System.IO.Path.GetFileName(FilePath)

            Dim msWav As System.IO.MemoryStream = New System.IO.MemoryStream()
            Using fsWav As System.IO.FileStream = System.IO.File.OpenRead(FilePath)
                fsWav.CopyTo(msWav)
            End Using

            LoadFile(msWav)
        End If

    End Sub
    ''' <summary>
    ''' A Nothing stream is ignored. The earlier player is disposed and the counters are zeroed
    ''' first, so the scan below sums from scratch.
    ''' </summary>
    Private Sub LoadFile(ByVal FileStream As System.IO.Stream)
        If FileStream IsNot Nothing Then
            If player IsNot Nothing Then player.Dispose() : player = Nothing
            If audio IsNot Nothing Then audio.Close()
            If ChunkCount > 0 Then ChunkCount = 0
            If FirstChunkTime > 0 Then FirstChunkTime = 0
            If WaveRead <> 0 Then WaveRead = 0
            If TotalTime <> 0 Then TotalTime = 0
            If TotalBufferLength <> 0 Then TotalBufferLength = 0
            If Timer1.Enabled = True Then Timer1.Enabled = False
            If CurrentChunk > 0 Then CurrentChunk = 0

            FileStream2 = FileStream 'Setting FileStream2 to access simultaniously between functions

            Try
                ' Reads the Int32 at offset 16 and picks the header length from it: 16 gives 44
                ' bytes and 18 gives 46, while any other value keeps the previous HeaderSize.
                Dim HeaderDetermine(3) As Byte
                FileStream.Seek(16, IO.SeekOrigin.Begin)
                FileStream.Read(HeaderDetermine, 0, 4)
                FileStream.Position = 0
                Select Case BitConverter.ToInt32(HeaderDetermine, 0)
                    Case 16
                        HeaderSize = 44
                    Case 18
                        HeaderSize = 46
                End Select

                ' The header copy is HeaderSize - 4 bytes (40 for a 44-byte header), followed by 4
                ' length bytes and up to 31457280 bytes (30 MiB) of samples; WavBytes has twice
                ' that room for the converted output.
                Dim HeaderArray(HeaderSize - 5) As Byte
                Dim ChunkLength(3) As Byte
                Dim ChunkArray(31457280 - 1) As Byte
                Dim WavBytes(62914560 - 1) As Byte

                FileStream.Read(HeaderArray, 0, HeaderArray.Length)
                FileStream.Position = HeaderSize

                ' Walks the sample data in 30 MiB pieces. Example: a 40,000,044-byte source with a
                ' 44-byte header reads one full piece ending at position 31,457,324; the test
                ' below then shrinks the array to the remaining 8,542,720 bytes, the loop ends,
                ' and ChunkCount is 2.
                Do Until FileStream.Position >= FileStream.Length
                    If FileStream.Length - FileStream.Position + 1 < 31457280 Then
                        ReDim ChunkArray(FileStream.Length - FileStream.Position - 1)
                    End If
                    ChunkLength = BitConverter.GetBytes(ChunkArray.Length)
                    FileStream.Read(ChunkArray, 0, ChunkArray.Length)

                    ' Builds a standalone WAV in memory so WaveFileReader can parse one piece;
                    ' every header field is copied except the last 4 bytes, which now hold this
                    ' piece's byte count.
                    Dim WavData(HeaderArray.Length + ChunkLength.Length + ChunkArray.Length - 1) As Byte
                    HeaderArray.CopyTo(WavData, 0)
                    ChunkLength.CopyTo(WavData, HeaderArray.Length)
                    ChunkArray.CopyTo(WavData, HeaderArray.Length + ChunkLength.Length)
                    ChunkStream = New System.IO.MemoryStream(WavData)
                    audio = New WaveChannel32(New WaveFileReader(ChunkStream))
                    ' Durations are summed in ticks; after the loop, LastChunkTime holds the final
                    ' piece's duration.
                    TotalTime = TotalTime + audio.TotalTime.Ticks
                    LastChunkTime = audio.TotalTime.Ticks

                    ' Converted audio is read only to be counted into WaveRead; a piece whose
                    ' converted length is under 60 MiB gets an exactly sized buffer.
                    If audio.Length < 62914560 Then ReDim WavBytes(audio.Length - 1)
                    audio.Read(WavBytes, 0, WavBytes.Length)
                    WaveRead = WaveRead + WavBytes.Length
                    ChunkCount += 1
                    audio.Close()
                Loop
                ' Order matters: the waveform is drawn from the whole stream, then LoadChunk
                ' builds piece 0 and sets FirstChunkTime, which the slider-maximum check below
                ' reads.
                DrawWaveForm(FileStream2)
                LoadChunk()
                TC.Properties.Minimum = 0
                ' A first piece shorter than 10000 ticks (1 ms) gets a maximum of 1; otherwise the
                ' slider runs from 0 to 10000, the scale DisplayProgress and TC_MouseUp assume.
                If FirstChunkTime < 10000 Then
                    TC.Properties.Maximum = 1
                Else
                    TC.Properties.Maximum = 10000
                End If
                TC.Visible = True

                lblTrackName.Text = FileName
                Timer1.Enabled = True
                PlayerStatus = PLAYER_STATUS.STOPPED
            Catch ex As Exception
                FileStream2 = Nothing
                MessageBox.Show("Izaberi ispravnu datoteku")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the piece at CurrentChunk as a standalone WAV and gives it a new WaveOut that is
    ''' initialised but not started, so callers restart playback themselves. audio is closed first,
    ''' so this only runs after LoadFile has created a reader.
    ''' </summary>
    Private Sub LoadChunk()
        If player IsNot Nothing Then player.Dispose()
        audio.Close()
        Dim HeaderArray(HeaderSize - 5) As Byte
        Dim ChunkLength(3) As Byte

        FileStream2.Position = 0

        Dim ChunkArray(31457280 - 1) As Byte
        ' Shrinks the array for the tail piece, counting the bytes left from CurrentChunk ×
        ' 31457280.
        If FileStream2.Length - ChunkArray.Length * CLng(CurrentChunk) < 31457280 Then
            ReDim ChunkArray(FileStream2.Length - ChunkArray.Length * CLng(CurrentChunk) - 1)
        End If

        FileStream2.Read(HeaderArray, 0, HeaderArray.Length)
        ' Example: with a 44-byte header, piece 2 starts at 44 + 2 × 31457280 = 62,914,604.
        FileStream2.Position = HeaderSize + CLng(CurrentChunk) * 31457280
        ChunkLength = BitConverter.GetBytes(ChunkArray.Length)

        FileStream2.Read(ChunkArray, 0, ChunkArray.Length)
        Dim WavData(HeaderArray.Length + ChunkLength.Length + ChunkArray.Length - 1) As Byte

        HeaderArray.CopyTo(WavData, 0)
        ChunkLength.CopyTo(WavData, HeaderArray.Length)
        ChunkArray.CopyTo(WavData, HeaderArray.Length + ChunkLength.Length)

        ChunkStream = New System.IO.MemoryStream(WavData)

        audio = New WaveChannel32(New WaveFileReader(ChunkStream))
        ' Set only while chunk 0 is loaded.
        ' FirstChunkTime then serves as the duration of every chunk before the last.
        If CurrentChunk = 0 Then
            FirstChunkTime = audio.TotalTime.Ticks
        End If
        ' With padding off, reads end at the piece's last byte instead of returning silence, so
        ' Position can reach Length for the end check in DisplayProgress.
        audio.PadWithZeroes = False

        audio.Position = 0
        player = New WaveOut(WaveCallbackInfo.FunctionCallback())
        player.Init(audio)

    End Sub


    ''' <summary>
    ''' Does nothing until a file has loaded; Timer1 restarts so the label, slider and cursor follow
    ''' playback.
    ''' </summary>
    Public Sub Play()
        If player IsNot Nothing Then
            player.Play()
            PlayerStatus = PLAYER_STATUS.PLAYING
            Timer1.Start()
            RaiseEvent OnPlay(Me, New System.EventArgs)
        End If
    End Sub

    Public Sub pb_play_Click(sender As Object, e As EventArgs) Handles pb_play.Click
        Play()
    End Sub

    ''' <summary>
    ''' Rewinds to piece 0 by rebuilding it the way LoadChunk does, but re-initialises the existing
    ''' player instead of creating one; FirstChunkTime keeps the value measured at load.
    ''' </summary>
    Public Sub [Stop]()
        If player IsNot Nothing Then
            player.Stop()
            PlayerStatus = PLAYER_STATUS.STOPPED
            Timer1.Stop()
            audio.Close()

            CurrentChunk = 0

            Dim HeaderArray(HeaderSize - 5) As Byte
            Dim ChunkLength(3) As Byte
            Dim ChunkArray(31457280 - 1) As Byte

            If FileStream2.Length - ChunkArray.Length * CurrentChunk < 31457280 Then
                ReDim ChunkArray(FileStream2.Length - ChunkArray.Length * CurrentChunk - 1)
            End If

            FileStream2.Position = 0
            ChunkLength = BitConverter.GetBytes(ChunkArray.Length)
            FileStream2.Read(HeaderArray, 0, HeaderArray.Length)
            FileStream2.Position = HeaderSize + CurrentChunk * 31457280
            FileStream2.Read(ChunkArray, 0, ChunkArray.Length)

            Dim WavData(HeaderArray.Length + ChunkLength.Length + ChunkArray.Length - 1) As Byte
            HeaderArray.CopyTo(WavData, 0)
            ChunkLength.CopyTo(WavData, HeaderArray.Length)
            ChunkArray.CopyTo(WavData, HeaderArray.Length + ChunkLength.Length)
            ChunkStream = New System.IO.MemoryStream(WavData)

            audio = New WaveChannel32(New WaveFileReader(ChunkStream))
            audio.PadWithZeroes = False

            audio.Position = 0
            player.Init(audio)
            ' Refreshes the label, slider and cursor once, because Timer1 is now stopped.
            DisplayProgress()
            WaveFormProgress()
            RaiseEvent OnStop(Me, New System.EventArgs)
        End If

    End Sub

    Public Sub pb_stop_Click(sender As Object, e As EventArgs) Handles pb_stop.Click
        [Stop]()
    End Sub

    ''' <summary>
    ''' Keeps the current piece and position; Timer1 stops, so the display stays frozen until Play
    ''' restarts it.
    ''' </summary>
    Public Sub Pause()
        If player IsNot Nothing Then
            player.Pause()
            PlayerStatus = PLAYER_STATUS.PAUSED
            Timer1.Stop()
            RaiseEvent OnPause(Me, New System.EventArgs)
        End If
    End Sub

    Public Sub pb_pause_Click(sender As Object, e As EventArgs) Handles pb_pause.Click
        Pause()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        DisplayProgress()
        WaveFormProgress()
    End Sub

    ''' <summary>
    ''' The overall position is the position within the current piece plus CurrentChunk ×
    ''' FirstChunkTime; the label shows it against TotalTime as hh:mm:ss.
    ''' </summary>
    Private Sub DisplayProgress()
        If audio IsNot Nothing Then
            lblTimeInfo.Text =
            TimeSpan.FromTicks(audio.CurrentTime.Ticks + CurrentChunk * FirstChunkTime).Hours.ToString("##00") & ":" &
            TimeSpan.FromTicks(audio.CurrentTime.Ticks + CurrentChunk * FirstChunkTime).Minutes.ToString("##00") & ":" &
            TimeSpan.FromTicks(audio.CurrentTime.Ticks + CurrentChunk * FirstChunkTime).Seconds.ToString("##00") &
            "/" & TimeSpan.FromTicks(TotalTime).Hours.ToString("##00") & ":" &
            TimeSpan.FromTicks(TotalTime).Minutes.ToString("##00") & ":" &
            TimeSpan.FromTicks(TotalTime).Seconds.ToString("##00")

            ' Scales the overall position to 0–10000, rounding up, with one slider unit equal to
            ' TotalTime / 10000 ticks.
            TC.Value = Math.Ceiling((audio.CurrentTime.Ticks + CurrentChunk * FirstChunkTime) / (TotalTime / 10000))

            ' The divisor is the file's length in full pieces. Example: 3 pieces with the last
            ' half as long give 2.5, so each piece spans 4000 units and a value of 4500 selects
            ' piece 1. Passing 4000 while piece 0 plays therefore loads piece 1 and resumes
            ' playback.
            NextChunk = Math.Floor((TC.Value) / (10000 / (ChunkCount - 1 + (LastChunkTime / FirstChunkTime))))

            ' At exactly 10000 the formula can reach ChunkCount (3 full pieces give 10000 / 3333.3
            ' = 3), one past the last piece, so that value never triggers a reload.
            If NextChunk <> CurrentChunk And TC.Value <> 10000 Then
                CurrentChunk = NextChunk
                LoadChunk()
                If PlayerStatus = PLAYER_STATUS.PLAYING Then player.Play()

            End If

            ' Reaching the end of the last piece rewinds it and calls Stop, which reloads piece 0
            ' and resets the buttons.
            If audio.Position >= (audio.Length - 1) And CurrentChunk = ChunkCount - 1 Then
                audio.Position = 0
                [Stop]()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Timer1 stops while the slider is dragged, so DisplayProgress does not overwrite the value
    ''' being chosen.
    ''' </summary>
    Private Sub TC_MouseDown(sender As Object, e As MouseEventArgs) Handles TC.MouseDown
        Timer1.Stop()
    End Sub

    Private Sub TC_MouseUp(sender As Object, e As MouseEventArgs) Handles TC.MouseUp
        ' Changes 10000 to 9999 for the same reason DisplayProgress skips 10000: with 3 full
        ' pieces, 9999 gives 2.9997, which floors to 2, the last valid index.
        If TC.Value = 10000 Then TC.Value = 9999

        NextChunk = Math.Floor(TC.Value / (10000 / (ChunkCount - 1 + LastChunkTime / FirstChunkTime)))
        If NextChunk <> CurrentChunk Then
            CurrentChunk = NextChunk
            LoadChunk()
            If PlayerStatus = PLAYER_STATUS.PLAYING Then player.Play()
        End If

        ' Seeks within the piece: the slider value converted to ticks, minus the start of the
        ' current piece, is added to a position of 0.
        audio.Position = 0
        audio.CurrentTime = audio.CurrentTime.Add(New TimeSpan(TC.Value * (TotalTime / 10000) - CurrentChunk * FirstChunkTime))
        Timer1.Start()

        DisplayProgress()
    End Sub

    ''' <summary>
    ''' Converts the overall tick position to a pixel column by dividing it by TotalTime / P1.Width.
    ''' </summary>
    Private Sub WaveFormProgress()
        DrawPoint = (audio.CurrentTime.Ticks + CurrentChunk * FirstChunkTime) / (TotalTime / (P1.Width))
        DrawLine()
    End Sub

    ''' <summary>
    ''' Redraws the whole file's waveform by re-reading every piece from the start of FileStream.
    ''' The local audio hides the field, so the playing reader is untouched. Sample offsets are
    ''' shifted by TotalBufferLength so pieces follow one another, and callers must zero it first.
    ''' </summary>
    Private Sub DrawWaveForm(ByVal FileStream As System.IO.Stream)
        If DesignMode = False Then
            Dim audio As WaveChannel32 = Nothing
            Dim bmp As Bitmap = New Bitmap(P1.Width, P1.Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            xScale = WaveRead / P1.Width
            Dim maxvolume As Single = 0
            ' Samples are read as 4-byte floats, so the step is cut to a multiple of 4 to stay on
            ' sample boundaries, with 4 as the minimum. Example: WaveRead 100,000,000 over 500
            ' pixels gives xScale 200,000; 200,000 / 256 = 781.25, CInt gives 781, and subtracting
            ' 781 Mod 4 = 1 leaves 780.
            Dim xStep As Int32 = CInt(xScale / 256) - CInt(xScale / 256) Mod 4
            If xStep = 0 Then xStep = 4

            Dim HeaderArray(HeaderSize - 5) As Byte
            Dim ChunkLength(3) As Byte
            Dim ChunkArray(31457280 - 1) As Byte
            Dim WavBytes(62914560 - 1) As Byte

            FileStream.Position = 0
            FileStream.Read(HeaderArray, 0, HeaderArray.Length)

            FileStream.Position = HeaderSize
            Do Until FileStream.Position >= FileStream.Length
                If FileStream.Length - FileStream.Position + 1 < 31457280 Then
                    ReDim ChunkArray(FileStream.Length - FileStream.Position - 1)
                End If
                ChunkLength = BitConverter.GetBytes(ChunkArray.Length)
                FileStream.Read(ChunkArray, 0, ChunkArray.Length)

                Dim WavData(HeaderArray.Length + ChunkLength.Length + ChunkArray.Length - 1) As Byte
                HeaderArray.CopyTo(WavData, 0)
                ChunkLength.CopyTo(WavData, HeaderArray.Length)
                ChunkArray.CopyTo(WavData, HeaderArray.Length + ChunkLength.Length)
                ChunkStream = New System.IO.MemoryStream(WavData)
                audio = New WaveChannel32(New WaveFileReader(ChunkStream))
                audio.PadWithZeroes = False 'Don't add extra zeroes at the end - could mess up the stream positions

                If audio.Length < 62914560 Then ReDim WavBytes(audio.Length - 1)
                audio.Read(WavBytes, 0, WavBytes.Length)

                For i As Integer = 0 To ((WavBytes.Length / xStep) - 1)
                    ' Skips offsets whose 4-byte read would pass the total counted by LoadFile. x
                    ' is the global byte offset divided by xScale, and each line runs from the
                    ' vertical middle by -sample × half height, so positive samples are drawn
                    ' upward.
                    If (i * xStep) + TotalBufferLength <= (WaveRead - 4) Then
                        maxvolume = BitConverter.ToSingle(WavBytes, i * xStep)
                        g.DrawLine(New Pen(Color.Orange, 1), ((i * xStep) + TotalBufferLength) / xScale, CInt(P1.Height / 2), ((i * xStep) + TotalBufferLength) / xScale, CInt(P1.Height / 2) + (-1 * maxvolume * CInt(P1.Height / 2)))
                    End If
                Next
                ' Advances the global offset by this piece's converted length before the next
                ' piece.
                TotalBufferLength = TotalBufferLength + WavBytes.Length
                audio.Position = 0
                audio.Close()
            Loop

            g.Flush()
            P1.Image = bmp
            ' The unmarked bitmap is kept separately so that cursor drawing always starts from a
            ' clean copy.
            WaveFormImage = bmp
        End If

    End Sub

    ''' <summary>
    ''' Draws the position cursor on a new clone each time and disposes the previously shown image,
    ''' unless it is WaveFormImage, which must remain for later clones.
    ''' </summary>
    Private Sub DrawLine()
        Dim copy As Bitmap = WaveFormImage.Clone()
        Dim g As Graphics = Graphics.FromImage(copy)
        Dim sp As New Pen(Color.Black, 1)
        Dim pt1 As New Point(DrawPoint, 0)
        Dim pt2 As New Point(DrawPoint, P1.Height)
        g.DrawLine(sp, pt1, pt2)
        sp.Dispose()
        g.Flush()
        g.Dispose()
        Dim old As Image = P1.Image
        P1.Image = copy
        If old IsNot Nothing AndAlso old IsNot WaveFormImage Then old.Dispose()
    End Sub

    ''' <summary>
    ''' Pauses progress updates while the mouse button is down on the waveform.
    ''' </summary>
    Private Sub P1_MouseDown(sender As Object, e As MouseEventArgs) Handles P1.MouseDown
        If audio IsNot Nothing Then Timer1.Stop()
    End Sub

    Private Sub P1_MouseUp(sender As Object, e As MouseEventArgs) Handles P1.MouseUp
        If audio IsNot Nothing Then
            ' The click is clamped to 1 .. Width - 1 so the piece index stays below ChunkCount,
            ' and pixels map to pieces the way slider units do in TC_MouseUp. Example: a width of
            ' 500 with 2.5 full pieces gives 200 pixels per piece, so x = 450 selects piece 2 and
            ' seeks 450 × TotalTime / 500 − 2 × FirstChunkTime ticks into it.
            Dim narrow As Integer = e.X
            If e.X >= P1.Width Then narrow = P1.Width - 1
            If e.X <= 0 Then narrow = 1

            NextChunk = Math.Floor(narrow / (P1.Width / (ChunkCount - 1 + (LastChunkTime / FirstChunkTime))))
            If NextChunk <> CurrentChunk Then
                CurrentChunk = NextChunk
                LoadChunk()
                If PlayerStatus = PLAYER_STATUS.PLAYING Then player.Play()
            End If

            audio.Position = 0
            audio.CurrentTime = audio.CurrentTime.Add(New TimeSpan(narrow * (TotalTime / P1.Width) - CurrentChunk * FirstChunkTime))
            Timer1.Start()

            WaveFormProgress()
        End If
    End Sub

    ''' <summary>
    ''' Runs only in the designer, where it draws a placeholder frame and caption because no file is
    ''' loaded.
    ''' </summary>
    Private Sub P1_Paint(sender As Object, e As PaintEventArgs) Handles P1.Paint
        If DesignMode = True Then
            Dim g As Graphics = e.Graphics
            Dim sp As New Pen(Color.DarkGray, 1)
            Dim pt1 As New Point(0, 0)
            Dim pt2 As New Point(P1.Width - 1, P1.Height - 1)
            g.DrawRectangle(sp, New Rectangle(pt1, CType(pt2, Size)))
            g.DrawString("Wave Form Design Mode", Me.Font, New SolidBrush(Color.DarkGray), New Point(10, 10))
            sp.Dispose()
            g.Flush()
        End If
    End Sub

    ''' <summary>
    ''' Redraws at the new size when a file is loaded; TotalBufferLength is zeroed first because
    ''' DrawWaveForm adds to it.
    ''' </summary>
    Private Sub P1_SizeChanged(sender As Object, e As EventArgs) Handles P1.SizeChanged
        If FileStream2 IsNot Nothing Then
            TotalBufferLength = 0
            DrawWaveForm(FileStream2)
        End If
    End Sub

End Class
