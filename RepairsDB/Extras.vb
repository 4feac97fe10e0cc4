' Provides a form of file tools: a byte-by-byte comparison of two files, MD5, SHA1 and CRC-32
' checksums of one file, creation of a zero-filled file of a chosen size, splitting a file into
' numbered parts, and joining such parts back together. Each tool runs from a click handler that
' reads text boxes filled by browse buttons, which share OpenFileDialog1 and FolderBrowserDialog1.
' The split and join tools also keep state in fields. Picking a split file sets sizeInKB for
' CalculateSplit. Picking a .001 part sets joinfolder and joinname, which the join reads, so that
' browse step must come before joining. Split names its parts name.001, name.002 and so on, which
' is the pattern the join scans for.
Imports System.IO
Imports System.Text
Imports System.Math

Public Class Extras

    ''' <summary>
    ''' Rounded-up size in KB of the file picked for splitting. It stays zero until a file is
    ''' picked, and CalculateSplit divides it by the chosen part size.
    ''' </summary>
    Dim sizeInKB As Long
    Dim filesizeinfo As String

    ''' <summary>
    ''' The form can't be maximized.
    ''' </summary>
    Private Sub Extras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximizeBox = False
    End Sub

    Private Sub CompareButt_Click(sender As Object, e As EventArgs) Handles CompareButt.Click

        If compfile1text.Text = Nothing Then
            MessageBox.Show("Nothing to compare", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If compfile2text.Text = Nothing Then
            MessageBox.Show("Nothing to compare", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try

            Dim file01 As String = compfile1text.Text
            Dim file02 As String = compfile2text.Text

            ' Both files are read whole into memory. A missing or unreadable path throws and ends
            ' in the catch message.
            Dim bytes01 As Byte() = My.Computer.FileSystem.ReadAllBytes(file01)
            Dim bytes02 As Byte() = My.Computer.FileSystem.ReadAllBytes(file02)

            ' SequenceEqual is false when the lengths differ, so files of different size never
            ' match, even if one is a prefix of the other.
            If bytes01.SequenceEqual(bytes02) Then

                MessageBox.Show("These Files Are Exact And Match", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else

                MessageBox.Show("These File Are Differebt And Do Not Match", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If

        Catch ex As Exception

            MessageBox.Show("There was an error comparing your files - Error includes :- " & vbCrLf & vbCrLf & ex.Message, "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' The browse handlers share OpenFileDialog1, so it opens on the last file chosen by any tool.
    ''' Cancelling leaves the text box unchanged.
    ''' </summary>
    Private Sub compfile1_Click(sender As Object, e As EventArgs) Handles compfile1.Click

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            compfile1text.Text = Path.GetFullPath(OpenFileDialog1.FileName)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub compfile2_Click(sender As Object, e As EventArgs) Handles compfile2.Click

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            compfile2text.Text = Path.GetFullPath(OpenFileDialog1.FileName)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub selectdetailfile_Click(sender As Object, e As EventArgs) Handles selectdetailfile.Click

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            detailfiletext.Text = Path.GetFullPath(OpenFileDialog1.FileName)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub DetailsButt_Click(sender As Object, e As EventArgs) Handles DetailsButt.Click

        If detailfiletext.Text = Nothing Then
            MessageBox.Show("Please Select A File First !", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try

            ' Each hash opens the file again from the text box path, and MD5 comes first in its
            ' own stream. An MD5 failure throws straight to the catch, so no SHA1 or CRC is shown.
            Checksumtext.Text = CreateMD5Sum(detailfiletext.Text)

            Dim file As System.IO.FileStream
            Dim sha As System.Security.Cryptography.SHA1CryptoServiceProvider
            ' Read access is enough, so a read-only file gets its SHA1 and CRC too.
            file = New System.IO.FileStream(detailfiletext.Text, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            sha = New System.Security.Cryptography.SHA1CryptoServiceProvider
            Dim SB As New StringBuilder
            ' ComputeHash reads the stream to its end. Each byte becomes two uppercase hex digits,
            ' giving 40 characters for SHA1.
            Dim hash() As Byte = sha.ComputeHash(file)
            For Each b As Byte In hash
                SB.Append(String.Format("{0:X2}", b))
            Next
            SHA1Text.Text = SB.ToString

            ' This stream is closed before GetCRC32 opens the file again.
            file.Close()

            ' GetCRC32 returns an empty string on any failure instead of throwing. A CRC error
            ' therefore shows as a blank box, not as the message below.
            CRC32btext.Text = GetCRC32(detailfiletext.Text)

        Catch ex As Exception

            MessageBox.Show("There was an error getting data - Error includes :- " & vbCrLf & vbCrLf & ex.Message, "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Returns the MD5 as 32 uppercase hex characters. BitConverter.ToString gives byte pairs
    ''' joined by hyphens, such as "0A-1B-…", and the hyphens are removed. Errors opening the file
    ''' reach the caller, and the Using blocks close the stream either way.
    ''' </summary>
    Private Function CreateMD5Sum(filename As String) As String

        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Using stream As System.IO.FileStream = System.IO.File.OpenRead(filename)
                Dim hash As Byte() = md5.ComputeHash(stream)
                Dim s As String = BitConverter.ToString(hash)
                s = s.Replace("-", String.Empty)
                Return s
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Computes the standard reflected CRC-32 of the file, with polynomial &amp;HEDB88320 and both
    ''' the start value and the final XOR set to all ones. The file is read 4096 bytes at a time.
    ''' The result is uppercase hex from Hex, which drops leading zeros, so a CRC of &amp;H0012ABCD
    ''' reads as 12ABCD.
    ''' </summary>
    Public Function GetCRC32(ByVal sFileName As String) As String
        Try
            Dim FS As New System.IO.FileStream(sFileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read, 8192)

            ' As an Integer, &HFFFFFFFF is -1, so every bit starts set.
            Dim CRC32Result As Integer = &HFFFFFFFF

            ' Only the first 4096 of the 4097 slots are filled per read. Count says how many are
            ' valid, and the last read may return fewer.
            Dim Buffer(0 To 4096) As Byte
            Dim ReadSize As Integer = 4096
            Dim Count As Integer = FS.Read(Buffer, 0, ReadSize)

            ' Entries 0 to 255 are filled. Index 256 is never filled or read, since n is always a
            ' byte value.
            Dim CRC32Table(0 To 256) As Integer
            Dim DWPolynomial As Integer = &HEDB88320
            Dim DWCRC As Integer
            Dim i As Integer, j As Integer, n As Integer
            For i = 0 To 255

                DWCRC = i
                For j = 8 To 1 Step -1
                    If CBool(DWCRC And 1) Then
                        ' Integer has no unsigned shift. Clearing bit 0 makes the division by 2
                        ' exact, and the &H7FFFFFFF mask clears the sign bit that division keeps
                        ' for negative values, giving a logical right shift by one. For example,
                        ' -2 becomes -1 and then &H7FFFFFFF.
                        DWCRC = CInt((DWCRC And &HFFFFFFFE) \ 2&) And &H7FFFFFFF
                        DWCRC = DWCRC Xor DWPolynomial
                    Else
                        DWCRC = CInt((DWCRC And &HFFFFFFFE) \ 2&) And &H7FFFFFFF
                    End If
                Next

                CRC32Table(i) = DWCRC

            Next

            Do While (Count > 0)
                For i = 0 To Count - 1

                    ' n combines the low byte of the running CRC with the next data byte, so it is
                    ' always 0 to 255.
                    n = (CRC32Result And 255) Xor Buffer(i)
                    ' This uses the same trick as the table loop, shifting right by eight.
                    ' Clearing the low byte makes the division by 256 exact, and the mask then
                    ' clears the top byte.
                    CRC32Result = CInt((CRC32Result And &HFFFFFF00) \ &H100) And &HFFFFFF

                    CRC32Result = CRC32Result Xor CRC32Table(n)

                Next i

                ' Read returns 0 at end of file, which ends the loop. An empty file skips the loop
                ' and yields Not -1, so Hex(0) returns "0".
                Count = FS.Read(Buffer, 0, ReadSize)

            Loop

            FS.Close()

            Return Hex(Not (CRC32Result))

        Catch
            ' Any failure, such as a missing or locked file, gives an empty string.
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' The folder chosen here is where Createdummybutt_Click writes.
    ''' </summary>
    Private Sub DummyButt_Click(sender As Object, e As EventArgs) Handles DummyButt.Click

        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If result = DialogResult.OK Then

            dummyfilelocation.Text = Path.GetFullPath(FolderBrowserDialog1.SelectedPath)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub Createdummybutt_Click(sender As Object, e As EventArgs) Handles Createdummybutt.Click

        ' The folder is checked before the size is parsed, so a bad folder is reported first.
        If My.Computer.FileSystem.DirectoryExists(dummyfilelocation.Text) = False Then

            MessageBox.Show("Directory Does NOT exist - Please correct", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim encoding As New ASCIIEncoding
        Try
            ' The box must hold a whole number of KB; other text ends in the error message below.
            Dim sze As Integer = dummysizedrop.Text

            ' Each Chr(0) encodes to one ASCII byte, so the file holds exactly 1024 * sze zero
            ' bytes. For example, 64 gives 65536 bytes in a file named "DUMMY - 64KB" with no
            ' extension. WriteAllBytes replaces any existing file of that name.
            Dim dummyString As New String(Chr(0), 1024 * sze)
            File.WriteAllBytes(dummyfilelocation.Text & "/" & "DUMMY - " & dummysizedrop.Text & "KB", encoding.GetBytes(dummyString))

        Catch ex As Exception

            MessageBox.Show("There was an error trying to create the dummy file. Error includes " & vbCrLf & vbCrLf & ex.Message, "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try


    End Sub

    Private Sub Splitbutt_Click(sender As Object, e As EventArgs) Handles Splitbutt.Click

        If splitfiletext.Text = Nothing Then

            MessageBox.Show("No File To SPlit !", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If My.Computer.FileSystem.DirectoryExists(splitfileoutputtext.Text) = False Then

            MessageBox.Show("Please Select A Valid Output Folder", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If splitoutputname.Text = Nothing Then

            MessageBox.Show("Please Input An Output Filename", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If splitdrop.Text = Nothing Then

            MessageBox.Show("No SPlit Amount Selected", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        Dim filenumberstart As Integer = 1

        Try
            ' A file that can't be read, or a split amount that is no number, ends in the error
            ' message below.
            Dim dataToSplit As Byte() = IO.File.ReadAllBytes(splitfiletext.Text)

            Dim ChunkList As New List(Of Byte())

            ' The dropdown text is converted to a number and scaled to bytes, so 32 gives parts of
            ' 32768 bytes.
            Dim Chunk As Integer = splitdrop.Text * 1024

            ' Each pass takes the next Chunk bytes, and the last part holds the rest. A 100 KB
            ' file at 32 gives parts .001 to .003 of 32 KB each and .004 of 4 KB. An empty file
            ' writes no parts and reports 0 files.
            For i As Integer = 0 To dataToSplit.Length - 1 Step Chunk

                ' The suffix is three-digit and zero-padded, matching the .001 pattern the join
                ' scans for. Past 999 parts it grows to four digits.
                Dim Name As String = (filenumberstart.ToString("000"))

                Dim size As Integer = Math.Min(Chunk, dataToSplit.Length - i)
                Dim outarray(size - 1) As Byte
                Array.Copy(dataToSplit, i, outarray, 0, size)
                ChunkList.Add(outarray)
                ' Each part goes into the output folder as the output name plus the suffix,
                ' replacing any file already there.
                IO.File.WriteAllBytes(splitfileoutputtext.Text & "/" & splitoutputname.Text & "." & Name, outarray.Take(Chunk).ToArray())
                filenumberstart = filenumberstart + 1

            Next
        Catch ex As Exception

            MessageBox.Show("There was an error splitting the file - Error includes :- " & vbCrLf & vbCrLf & ex.Message, "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End Try

        ' filenumberstart was raised after each write, so one less is the number of parts written.
        MessageBox.Show("Split Has Completed " & vbCrLf & vbCrLf & "We Have Split The File " & splitoutputname.Text & " Into " & filenumberstart - 1 & " Seperate files at " & splitdrop.Text & "KB Per file", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub splitfileinputbutt_Click(sender As Object, e As EventArgs) Handles splitfileinputbutt.Click

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            ' Picking a file fills in defaults: the output folder is the file's own folder and the
            ' output name is its file name. The parts then appear beside the file, as game.bin.001
            ' and so on.
            splitfiletext.Text = Path.GetFullPath(OpenFileDialog1.FileName)
            splitfileoutputtext.Text = Path.GetDirectoryName(OpenFileDialog1.FileName)
            splitoutputname.Text = Path.GetFileName(OpenFileDialog1.FileName)
            ' A 1500-byte file gives 1500 / 1024 ≈ 1.46, stored as 2 KB.
            Dim fileSize As FileInfo = New FileInfo(Path.GetFullPath(OpenFileDialog1.FileName))
            ' Rounded up, as the last part holds the rest.
            sizeInKB = Ceiling(fileSize.Length / 1024)
            CalculateSplit()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub CalculateSplit()

        Try

            ' The result is rounded up, as the split writes the rest in a last part. For example,
            ' 100 KB / 32 = 3.125 shows 4. Any failure, such as non-numeric or zero size text, is
            ' swallowed and leaves the label unchanged.
            Dim amount As Integer = Ceiling(sizeInKB / splitdrop.Text)
            ' sizeInKB is zero until a file is picked, so choosing a size first shows 0 parts.
            Splitsize.Text = "With the selected data file @ " & sizeInKB & " It Would Be Split Into " & amount

        Catch ex As Exception

        End Try

    End Sub

    Private Sub splitfileoutputbutt_Click(sender As Object, e As EventArgs) Handles splitfileoutputbutt.Click

        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        If result = DialogResult.OK Then

            splitfileoutputtext.Text = Path.GetFullPath(FolderBrowserDialog1.SelectedPath)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub splitdrop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles splitdrop.SelectedIndexChanged

        ' Refreshes the estimate whenever a new part size is selected.
        CalculateSplit()

    End Sub

    ''' <summary>
    ''' These hold the folder and base name of the .001 part picked in joininputbutt_Click.
    ''' Joinbutt_Click finds the parts from these fields, not from the joininputtext text, which is
    ''' only checked for existence.
    ''' </summary>
    Dim joinname As String
    Dim joinfolder As String

    Private Sub Joinbutt_Click(sender As Object, e As EventArgs) Handles Joinbutt.Click

        If joininputtext.Text = Nothing Then

            MessageBox.Show("Please select a file to split", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If joinoutputtext.Text = Nothing Then

            MessageBox.Show("Please select a folder for the file to go into", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If joinfilename.Text = Nothing Then

            MessageBox.Show("Please selcet a filename", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If My.Computer.FileSystem.FileExists(joininputtext.Text) = False Then

            MessageBox.Show("The File " & joininputtext.Text & " Does NOT exist. PLease correct", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If My.Computer.FileSystem.DirectoryExists(joinoutputtext.Text) = False Then

            MessageBox.Show("The Output Folder '" & joinfilename.Text & "' Does Not Exist ! Please Correct", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        If joininputtext.Text = joinfolder & "/" & joinfilename.Text Then

            MessageBox.Show("Input filename can not be the same as output filename ! PLease correct", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub

        End If

        ' counter and partnumber step through the parts in the copy loop, and StartPos is where
        ' the next part goes in bigbuffer.
        Dim counter As Integer = 0
        Dim partnumber As Integer = 1
        Dim StartPos As Integer = 0
        Dim ActualLength As Integer = 0

        Dim Totalcount As Integer = 0

        Dim nomoreparts As Integer = 0

        Dim filenumber As Integer = 1

        'first lets find out how many files we have then create a byte array of size to be used later
        Do While nomoreparts = 0

            Try

                Dim Name As String = (filenumber.ToString("000"))
                ' Parts are counted from .001 upward until the first missing number. With .001,
                ' .002 and .004 present, only two parts are joined.
                If My.Computer.FileSystem.FileExists(joinfolder & "/" & joinname & "." & Name) = True Then

                    Dim fileBytes() As Byte

                    ' Each part is read here only to add up its length, and it is read again in
                    ' the copy loop.
                    fileBytes = My.Computer.FileSystem.ReadAllBytes(joinfolder & "/" & joinname & "." & Name)

                    ActualLength = ActualLength + fileBytes.Length

                    nomoreparts = 0

                    filenumber = filenumber + 1

                    Totalcount = Totalcount + 1

                Else

                    nomoreparts = 1

                End If

            Catch ex As Exception

                MsgBox("Error In Coding !!!" & vbCrLf & vbCrLf & "Oporation Aborted !" & vbCrLf & vbCrLf & "Error  includes :-" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, MessageBoxIcon.Information)
                Exit Sub

            End Try

        Loop

        ' A VB array bound is the top index, so this holds ActualLength + 1 bytes. The write below
        ' takes only the first ActualLength of them.
        Dim bigbuffer(ActualLength) As Byte

        Try

            While counter <> Totalcount

                Dim Name As String = (partnumber.ToString("000"))
                Dim bytes As Byte() = IO.File.ReadAllBytes(joinfolder & "/" & joinname & "." & Name)
                ' Parts are placed end to end in number order, each starting where the previous
                ' one ended.
                bytes.CopyTo(bigbuffer, StartPos)
                StartPos = StartPos + bytes.Length
                counter = counter + 1
                partnumber = partnumber + 1

            End While

        Catch ex As Exception

            MsgBox("Error In Coding !!!" & vbCrLf & vbCrLf & "Oporation Aborted !" & vbCrLf & vbCrLf & "Error  includes :-" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, MessageBoxIcon.Information)
            Exit Sub

        End Try

        'here we're going to write the file to folder

        'Making a copy of the big array with the right current count to align with the actual array length

        IO.File.WriteAllBytes(joinoutputtext.Text & "/" & joinfilename.Text.ToString, bigbuffer.Take(ActualLength).ToArray)

        MessageBox.Show("The oporation has been completed" & vbCrLf & vbCrLf & "Filename :- " & joinoutputtext.Text & "\" & joinfilename.Text, "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub joininputbutt_Click(sender As Object, e As EventArgs) Handles joininputbutt.Click

        'need to grab all files with .001 and then run through and stitch it back together

        OpenFileDialog1.Filter =
        ".001 Files (.001)|*.001|All Files (*.001)|*.001"

        ' Clearing FileName stops the dialog from offering the last file picked by another tool.
        OpenFileDialog1.FileName = ""

        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        ' The other buttons share this dialog, so they list all files again.
        OpenFileDialog1.Filter = ""
        If result = DialogResult.OK Then

            'need to check that user has selected a .001 file

            If OpenFileDialog1.FileName.Contains(".001") = False Then

                ' Contains finds ".001" anywhere in the path, not only at the end.
                MessageBox.Show("File Needs to have an extension of .001 for me to find and join !", "Rom Tools", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If


            joininputtext.Text = Path.GetFullPath(OpenFileDialog1.FileName)
            joinoutputtext.Text = Path.GetDirectoryName(OpenFileDialog1.FileName)
            joinfolder = Path.GetDirectoryName(OpenFileDialog1.FileName)
            joinname = Path.GetFileName(OpenFileDialog1.FileName)
            ' Replace removes every ".001". For example, "game.bin.001" gives the base name
            ' "game.bin" and the default output name "JOIN-game.bin".
            joinname = joinname.Replace(".001", "")
            joinfilename.Text = "JOIN-" & joinname

        Else

            Exit Sub

        End If

    End Sub


    Private Sub JoinHowManyFiles()

    End Sub

    Private Sub Joinoutputbutt_Click(sender As Object, e As EventArgs) Handles Joinoutputbutt.Click

        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        ' This overrides the output folder, which by default is the folder holding the parts.
        If result = DialogResult.OK Then

            joinoutputtext.Text = Path.GetFullPath(FolderBrowserDialog1.SelectedPath)
        Else
            Exit Sub
        End If

    End Sub

End Class
