' Windows form for experimenting with NAudio: it starts WASAPI loopback capture of system playback
' and reports the duration and format details of one fixed WAV file. The capture object lives as
' long as the form: a button click starts it, each filled buffer goes to RecordedDataAvailable,
' and closing the form stops and disposes it. Describe also stores the file's sample rate in a
' field.
Imports NAudio.Wave
Imports NAudio.Wave.SampleProviders
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System

Public Class Wav_Sampler
    Dim FileName As String = MyRootDirectory & "\WinRFCalc\Supportfiles\Audio\Test.wav"
    Dim SampleRate As Integer
    Dim allsamples As Single()
    Dim cap As New WasapiLoopbackCapture
    Dim Recording As Boolean

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The flag stops a second click from attaching the handler again and restarting an already
        ' running capture.
        If Recording Then Exit Sub

        AddHandler cap.DataAvailable, AddressOf RecordedDataAvailable

        cap.StartRecording()
        Recording = True

    End Sub

    Private Sub RecordedDataAvailable(ByVal sender As Object, ByVal e As WaveInEventArgs)

        Debug.Print(e.BytesRecorded)
        Debug.Print(e.Buffer.Length)

        ' VB's "/" yields a Double that is rounded to an Integer upper bound, so 4800 bytes give
        ' 1201 elements, and 10 bytes (2.5) round to 2.
        Dim samples As Single() = New Single(e.BytesRecorded / 4) {}

    End Sub

    Sub NAudioDurationTest()

        Dim FileLength As String
        Using reader As New NAudio.Wave.WaveFileReader(FileName)
            FileLength = reader.TotalTime.TotalSeconds.ToString
        End Using

        ' Int converts the text back to a number and drops the fraction, so "12.7" seconds prints
        ' as 12.
        Console.WriteLine("The file duration is " & Int(FileLength).ToString & " seconds")
        MsgBox("The file duration is " + Int(FileLength).ToString + " seconds")

    End Sub

    Private Sub btn_FileDuration_Click(sender As Object, e As EventArgs) Handles btn_FileDuration.Click

        NAudioDurationTest()

    End Sub

    Private Sub txt_ReadBytes_Click(sender As Object, e As EventArgs) Handles txt_ReadBytes.Click

        Debug.Print(Describe(FileName))

    End Sub

    Function Describe(fileName As String) As String

        Dim sb As New System.Text.StringBuilder()

        Using reader As New WaveFileReader(fileName)
            ' Side effect: the SampleRate field keeps the rate of the last file described.
            SampleRate = reader.WaveFormat.SampleRate

            sb.AppendFormat("{0} {1}Hz {2} channels {3} bits per sample" & vbCrLf,
                reader.WaveFormat.Encoding, reader.WaveFormat.SampleRate, reader.WaveFormat.Channels, reader.WaveFormat.BitsPerSample)

            sb.AppendFormat("Extra Size: {0} Block Align: {1} Average Bytes Per Second: {2}" & vbCrLf,
                reader.WaveFormat.ExtraSize, reader.WaveFormat.BlockAlign, reader.WaveFormat.AverageBytesPerSecond)

            sb.AppendFormat("WaveFormat: {0}" & vbCrLf, reader.WaveFormat)
            sb.AppendFormat("Length: {0} bytes: {1} " & vbCrLf, reader.Length, reader.TotalTime)

            ' Lists each chunk beyond the standard format and data chunks by identifier and byte
            ' length.
            For Each chunk In reader.ExtraChunks
                sb.AppendFormat("Chunk: {0}, length {1}" & vbCrLf, chunk.IdentifierAsString, chunk.Length)

                Dim data As Byte() = reader.GetChunkData(chunk)

                Debug.Print("")
            Next

        End Using

        Return sb.ToString()

    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim bytes As Byte() = {0, 0, 0, 0, 0, 0, 0, 2}

        Debug.Print("")

        ' An 8-byte array gives an upper bound of 2, so three elements.
        Dim samples As Single() = New Single(bytes.Length / 4) {}

        ' Converts only the first four bytes, all zero here, so float2 is 0.
        Dim float2 = BitConverter.ToSingle(bytes, 0)
        samples(1) = float2
        Debug.Print("")

        bytes = {0, 0, 0, 0, 0, 0, 0, 2}
        Debug.Print("")

    End Sub

    Public Sub SetIcon()

        'Advanced Setup
        If Me.Controls.Count = 0 Then Me.InitializeComponent()
        Me.Icon = Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub Wav_Sampler_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Icon = New Icon(IconFile)

    End Sub

    Private Sub Wav_Sampler_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        ' Capture is created with the form, so it is stopped and disposed even if recording never
        ' started.
        RemoveHandler cap.DataAvailable, AddressOf RecordedDataAvailable
        cap.StopRecording()
        cap.Dispose()

    End Sub
End Class
