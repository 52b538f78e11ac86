Partial Friend Class ProgressReporter
    ''' <summary>
    ''' Set to the reference index of the latest kept read, so after an import it holds the last
    ''' reference that received a read.
    ''' </summary>
    Friend ChromosomeId As Integer
    Friend StatusText As String
    Friend ReadsTotal As Integer
    Friend StrandValue As Integer
    Friend HeaderText As String
    Friend FileSize As UInt32
    Friend BlockCount As UInt32
    Friend RecordCount As UInt32
    Friend HasIndex As Boolean
    Friend IsPaired As Boolean
    Friend IsSorted As Boolean

    ''' <summary>
    ''' Stays Nothing until ReadHeader has parsed every reference, and Import uses that to tell
    ''' header parsing from record parsing.
    ''' </summary>
    Friend Chromosomes() As ChromosomeStats
    ''' <summary>
    ''' Counts kept reads per reference index; Import copies each count into ChunkCount.
    ''' </summary>
    Private mBamImportSumCountCache() As Long

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Handlers must match the four-argument ProgressHandler signature.
    ''' </summary>
    Friend Event ProgressChanged As ProgressHandler

    ''' <summary>
    ''' Arguments arrive as chromosome ID, strand, status text, then read count.
    ''' </summary>
    Friend Delegate Sub ProgressHandler(ChrID As Integer, strand As Integer, status As String, nReads As Integer)

    ''' <summary>
    ''' Reads one BGZF block through BGZFBlockDecompression (BSIZE from its 18-byte header).
    ''' Returns Nothing at the end of the file; a damaged block throws InvalidDataException.
    ''' </summary>
    Friend Shared Function ReadBlock(ByVal input As Stream, ByVal decompressor As EaSeq.BGZFBlockDecompression) As Byte()
        Dim header(17) As Byte
        Dim position As Long = input.Position
        ' A read of zero bytes means the stream is at its end, so the caller's block loop stops.
        Dim n As Integer = input.Read(header, 0, 18)
        If n = 0 Then Return Nothing
        ' Checks the gzip magic bytes and the BGZF extra subfield identifier at offsets 12 and 13.
        If n < 18 OrElse header(0) <> &H1F OrElse header(1) <> &H8B OrElse header(12) <> 66 OrElse header(13) <> 67 Then Throw New InvalidDataException("Damaged block at byte " & position)
        ' BSIZE holds the total block size minus one, and a VB array bound is one below its
        ' length, so the body length is total size minus 18: a 100-byte block stores 99, giving
        ' bound 81 and 82 bytes.
        Dim body(BitConverter.ToUInt16(header, 16) - 18) As Byte
        If input.Read(body, 0, body.Length) < body.Length Then Throw New InvalidDataException("Damaged block at byte " & position)
        decompressor.BeginDecompress(header, body, position)
        ' Waits by polling the decompressor's done flag.
        Do Until decompressor._isDone
            Threading.Thread.Sleep(0)
        Loop
        If decompressor._hasError Then Throw New InvalidDataException("Damaged block at byte " & position)
        Return decompressor.TakeResult()
    End Function

    ''' <summary>
    ''' Reads a BAM file: its header, then every alignment record. Reads kept (mapped; with
    ''' uniqueOnly neither secondary nor of mapping quality 0) are extended to dnaLength along their
    ''' strand and summed into Coverage per Bin base pairs: 10 with safeMode (memory optimization
    ''' disabled), else 50.
    ''' </summary>
    Friend Sub Import(ByVal fileName As String, ByVal uniqueOnly As Boolean, ByVal dnaLength As Long, ByVal safeMode As Boolean)
        Dim decompressor As New EaSeq.BGZFBlockDecompression
        Dim data(65535) As Byte, used As Integer, pos As Integer
        Dim lengths As New List(Of List(Of UShort)), qualities As New List(Of List(Of UShort))
        ' A smaller bin means more Coverage elements per reference: 1000 bases need 21 slots at 50
        ' but 101 at 10.
        Dim bin As Integer = If(safeMode, 10, 50)
        FileSize = CUInt(New FileInfo(fileName).Length)
        ' The index counts if it is found either as name.bam.bai or with the extension swapped for
        ' .bai.
        HasIndex = File.Exists(fileName & ".bai") OrElse File.Exists(Path.ChangeExtension(fileName, ".bai"))
        Using input As New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Dim block() As Byte = ReadBlock(input, decompressor)
            Do Until block Is Nothing
                BlockCount += 1UI
                ' The buffer at least doubles, so a record spanning many blocks does not force a
                ' resize on every block.
                If used + block.Length > data.Length Then ReDim Preserve data(Math.Max(data.Length * 2, used + block.Length))
                Buffer.BlockCopy(block, 0, data, used, block.Length)
                used += block.Length
                ' The header is parsed again from offset 0 after each block until it is whole;
                ' while it returns 0, pos stays 0 and the compaction below moves nothing.
                If Chromosomes Is Nothing Then pos = ReadHeader(data, used, bin, lengths, qualities)
                ' Each record begins with a 4-byte length that excludes itself, so a record is
                ' handled only once all of its bytes are buffered.
                Do While Chromosomes IsNot Nothing AndAlso used - pos >= 4 AndAlso used - pos >= 4 + BitConverter.ToInt32(data, pos)
                    ReadRecord(data, pos + 4, uniqueOnly, dnaLength, lengths, qualities)
                    pos += 4 + BitConverter.ToInt32(data, pos)
                Loop
                ' Moves the unconsumed tail to the front so that pos restarts at 0 for the next
                ' block.
                Buffer.BlockCopy(data, pos, data, 0, used - pos)
                used -= pos
                pos = 0
                block = ReadBlock(input, decompressor)
            Loop
        End Using
        ' Leftover bytes mean the final record was cut off.
        If Chromosomes Is Nothing OrElse used > 0 Then Throw New InvalidDataException("The file ends inside a BAM record.")
        For i As Integer = 0 To Chromosomes.Length - 1
            Chromosomes(i).ReadLengths = lengths(i).ToArray
            Chromosomes(i).MapQualities = qualities(i).ToArray
            Chromosomes(i).ChunkCount = CInt(mBamImportSumCountCache(i))
        Next
        StatusText = "Imported"
        ' Passing -1 as the chromosome ID marks the end of the import rather than a particular
        ' reference.
        RaiseEvent ProgressChanged(-1, 0, StatusText, ReadsTotal)
    End Sub

    ''' <summary>
    ''' Reads the header (text and references) once it is whole; returns where the records start,
    ''' or 0 while more data is needed.
    ''' </summary>
    Private Function ReadHeader(ByVal data() As Byte, ByVal used As Integer, ByVal bin As Integer, ByVal lengths As List(Of List(Of UShort)), ByVal qualities As List(Of List(Of UShort))) As Integer
        ' Needs the four magic bytes plus the 4-byte header text length.
        If used < 12 Then Return 0
        If data(0) <> 66 OrElse data(1) <> 65 OrElse data(2) <> 77 OrElse data(3) <> 1 Then Throw New InvalidDataException("No BAM header.")
        ' Skips the header text to reach the reference count.
        Dim p As Integer = 8 + BitConverter.ToInt32(data, 4)
        If used < p + 4 Then Return 0
        Dim count As Integer = BitConverter.ToInt32(data, p)
        Dim refs(count - 1) As ChromosomeStats
        p += 4
        For i As Integer = 0 To count - 1
            ' Each reference needs its name length, the name itself and a 4-byte reference length
            ' before it can be parsed.
            If used < p + 4 OrElse used < p + 8 + BitConverter.ToInt32(data, p) Then Return 0
            ' Drops the name's trailing NUL terminator.
            Dim name As String = System.Text.Encoding.ASCII.GetString(data, p + 4, BitConverter.ToInt32(data, p) - 1)
            p += 4 + BitConverter.ToInt32(data, p)
            refs(i) = New ChromosomeStats With {.Index = i, .Name = name, .Bin = bin, .Start = 0, .[End] = BitConverter.ToInt32(data, p)}
            ' Bound ceil(End/bin) gives one spare slot: End 1000 at bin 50 yields bound 20, so 21
            ' elements.
            ReDim refs(i).Coverage(CInt(Math.Ceiling(refs(i).[End] / bin)))
            lengths.Add(New List(Of UShort))
            qualities.Add(New List(Of UShort))
            p += 4
        Next
        HeaderText = System.Text.Encoding.ASCII.GetString(data, 8, BitConverter.ToInt32(data, 4)).TrimEnd(ChrW(0))
        IsSorted = HeaderText.Contains("SO:coordinate")
        ReDim mBamImportSumCountCache(count - 1)
        ' Assigned last, so that Import starts reading records only once every reference has been
        ' built.
        Chromosomes = refs
        Return p
    End Function

    Private Sub ReadRecord(ByVal d() As Byte, ByVal p As Integer, ByVal uniqueOnly As Boolean, ByVal dnaLength As Long, ByVal lengths As List(Of List(Of UShort)), ByVal qualities As List(Of List(Of UShort)))
        Dim refID As Integer = BitConverter.ToInt32(d, p), start As Integer = BitConverter.ToInt32(d, p + 4)
        ' Offsets follow the BAM alignment layout, with mapping quality at 9 and the flag at 14.
        Dim mapq As Byte = d(p + 9), flag As UShort = BitConverter.ToUInt16(d, p + 14)
        RecordCount += 1UI
        If (flag And 1) <> 0 Then IsPaired = True
        If (flag And 4) <> 0 OrElse refID < 0 Then Exit Sub
        If uniqueOnly AndAlso ((flag And &H100) <> 0 OrElse mapq = 0) Then Exit Sub
        ' The span on the reference: the CIGAR operations M, D, N, = and X.
        Dim span As Integer = 0, cigar As Integer = p + 32 + d(p + 8)
        ' Example: 50M2D10M adds 50+2+10 = 62, and soft clips and insertions add nothing.
        For i As Integer = 0 To BitConverter.ToUInt16(d, p + 12) - 1
            Dim op As UInteger = BitConverter.ToUInt32(d, cigar + 4 * i)
            If {0UI, 2UI, 3UI, 7UI, 8UI}.Contains(op And 15UI) Then span += CInt(op >> 4)
        Next
        Dim chr As ChromosomeStats = Chromosomes(refID)
        StrandValue = If((flag And &H10) <> 0, 1, 0)
        Dim fragment As Long = If(dnaLength > 0, dnaLength, span)
        ' A reverse read is extended leftward from its end: start 1000, span 50 and length 200
        ' give 850–1050, while a forward read gives 1000–1200. Both are clamped to the reference
        ' bounds.
        Dim fStart As Long = Math.Max(If(StrandValue = 1, start + span - fragment, start), 0)
        Dim fEnd As Long = Math.Min(If(StrandValue = 1, start + span, start + fragment), chr.[End])
        ' Each bin gets the covered fraction: with bin 50 and the range 1010–1210, bin 20 gets
        ' 0.8, bins 21–23 get 1.0 and bin 24 gets 0.2.
        For b As Long = fStart \ chr.Bin To (fEnd - 1) \ chr.Bin
            chr.Coverage(CInt(b)) += CSng((Math.Min(fEnd, (b + 1) * chr.Bin) - Math.Max(fStart, b * chr.Bin)) / chr.Bin)
        Next
        ' Sequence length is capped at 65535 so that it fits in UShort.
        lengths(refID).Add(CUShort(Math.Min(BitConverter.ToInt32(d, p + 16), 65535)))
        qualities(refID).Add(mapq)
        mBamImportSumCountCache(refID) += 1
        ReadsTotal += 1
        ChromosomeId = refID
        ' The event fires once every 100000 kept reads.
        If ReadsTotal Mod 100000 = 0 Then RaiseEvent ProgressChanged(refID, StrandValue, "Importing", ReadsTotal)
    End Sub
End Class
