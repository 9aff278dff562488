' Turns text between byte encodings and optionally between Traditional and Simplified Chinese,
' holding the input in one memory stream and the result in another. The constructor picks the
' mode: a file path loads that file's bytes in File mode, while the other modes start empty and
' take text through SourceString. Convert rebuilds the output from the source, and the isConverted
' flag caches that result. Every setter that changes the input, an encoding or a Chinese direction
' clears the flag, so the next DestinationString or Save converts again. Save writes back to the
' file with an optional .bak copy, or writes raw bytes in Converting mode.
Imports System
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Public Class Converter
    Implements IDisposable

#Region "Property(Private)"
    Private isBackup As Boolean = True
    ''' <summary>
    ''' True only while msDestination matches the current source and settings; the setters clear it
    ''' and Convert sets it.
    ''' </summary>
    Private isConverted As Boolean
    Private isToSimplifiedChinese As Boolean
    Private isToTraditionalChinese As Boolean
    Private msSource As MemoryStream
    Private msDestination As MemoryStream
    Private EncodingSource As Encoding
    Private EncodingDestination As Encoding
    Private Mode As ConvertMode
    Private filename As String
#End Region

#Region "Property(Public)"
    Public Sub New(ByVal filename As String)
        ' A missing path fails at once; otherwise the whole file is read into memory, so
        ' conversions never touch the disk until Save.
        If Not File.Exists(filename) Then Throw New FileNotFoundException()
        Mode = ConvertMode.File
        msDestination = New MemoryStream
        msSource = New MemoryStream(My.Computer.FileSystem.ReadAllBytes(filename))
        Me.filename = filename
    End Sub

    Public Sub New(ByVal mode As ConvertMode)
        ' File mode needs a path for loading and saving, so only the other modes are accepted
        ' here, and the source starts empty.
        If mode = ConvertMode.File Then Throw New Exception("ERROR MODE")
        Me.Mode = mode
        msDestination = New MemoryStream
        msSource = New MemoryStream
    End Sub
    Public Property BackupFile() As Boolean
        Get
            Return isBackup
        End Get
        Set(ByVal value As Boolean)
            isBackup = value
        End Set
    End Property

    Public Property DestinationEncoding() As Encoding
        Get
            Return EncodingDestination
        End Get
        Set(ByVal value As Encoding)
            EncodingDestination = value
            isConverted = False
        End Set
    End Property

    Public ReadOnly Property DestinationString() As String
        Get
            ' Converts only when the cache is stale, then rewinds so the reader starts at the
            ' beginning; the reader is not disposed, which leaves msDestination open for later
            ' reads.
            If isConverted = False Then Me.Convert()
            msDestination.Position = 0
            Dim sr As New StreamReader(msDestination)
            Return sr.ReadToEnd()
        End Get
    End Property

    Public Property SourceEncoding() As Encoding
        Get
            Return EncodingSource
        End Get
        Set(ByVal value As Encoding)
            EncodingSource = value
            isConverted = False
        End Set
    End Property

    Public WriteOnly Property SourceString() As String
        Set(ByVal value As String)
            ' Truncating first keeps a shorter new string from leaving old trailing bytes; the
            ' writer uses its default UTF-8 and is only flushed, because disposing it would close
            ' msSource.
            If msSource.Length <> 0 Then msSource.SetLength(0)
            Dim sw As New StreamWriter(msSource)
            sw.Write(value)
            sw.Flush()
            isConverted = False
        End Set
    End Property
    Public Property SimplifiedChinese() As Boolean
        Get
            Return isToSimplifiedChinese
        End Get
        Set(ByVal value As Boolean)
            isToSimplifiedChinese = value
            ' The two directions exclude each other: setting one true clears the other, while
            ' setting it false leaves the other unchanged.
            If value = True Then isToTraditionalChinese = False
            isConverted = False
        End Set
    End Property
    Public Property TraditionalChinese() As Boolean
        Get
            Return isToTraditionalChinese
        End Get
        Set(ByVal value As Boolean)
            isToTraditionalChinese = value
            If value = True Then isToSimplifiedChinese = False
            isConverted = False
        End Set
    End Property
#End Region

#Region "Method(Public)"
    Public Sub Convert()
        If msSource Is Nothing Then Throw New Exception("ERROR no Source Text")
        If EncodingSource Is Nothing Then Throw New Exception("ERROR no Set Source Encoding")

        ' Rewinding the source and emptying the destination lets repeated calls rebuild the result
        ' instead of appending to it.
        msSource.Position = 0
        If msDestination.Length <> 0 Then msDestination.SetLength(0)
        Select Case Mode
            Case ConvertMode.Read
                Dim sr As New StreamReader(msSource)
                ' Read mode re-decodes the text under EncodingSource before any Chinese
                ' conversion, then writes it through a writer with default UTF-8.
                Dim tempstr As String = Convert(EncodingSource, sr.ReadToEnd())
                Dim sw As New StreamWriter(msDestination)
                If isToSimplifiedChinese Then
                    tempstr = ToSimplifiedChinese(tempstr)
                ElseIf isToTraditionalChinese Then
                    tempstr = ToTraditionalChinese(tempstr)
                End If
                sw.Write(tempstr)
                sw.Flush()
            Case ConvertMode.Converting
                Dim sr As New StreamReader(msSource)
                ' Converting mode applies the Chinese conversion first, then encodes with
                ' EncodingSource and transcodes to EncodingDestination; empty text yields Nothing,
                ' so the destination stays empty.
                If EncodingDestination Is Nothing Then Throw New Exception("ERROR no Set Destrination Encoding")
                Dim sourceText As String = sr.ReadToEnd()
                If isToSimplifiedChinese Then
                    sourceText = ToSimplifiedChinese(sourceText)
                ElseIf isToTraditionalChinese Then
                    sourceText = ToTraditionalChinese(sourceText)
                End If
                Dim bytes As Byte() = Convert(EncodingSource, EncodingDestination, sourceText)
                If bytes IsNot Nothing Then msDestination.Write(bytes, 0, bytes.Length)
            Case ConvertMode.File
                ' File mode decodes the loaded file bytes with EncodingSource and stores the
                ' resulting text through a writer with default UTF-8.
                Dim sr As New StreamReader(msSource, EncodingSource)
                Dim sw As New StreamWriter(msDestination)
                If isToSimplifiedChinese Then
                    sw.Write(ToSimplifiedChinese(sr.ReadToEnd()))
                ElseIf isToTraditionalChinese Then
                    sw.Write(ToTraditionalChinese(sr.ReadToEnd()))
                Else
                    sw.Write(sr.ReadToEnd())
                End If
                sw.Flush()
        End Select
        isConverted = True
    End Sub

    Private Sub SaveBackupFile()
        If Not isBackup Then Exit Sub
        ' For example C:\docs\notes.txt gets the backup C:\docs\notes.bak; an older backup goes to
        ' the recycle bin first, and GetName is needed because RenameFile takes only the new name,
        ' not a path.
        Dim backup As String = System.IO.Path.ChangeExtension(filename, ".bak")
        If My.Computer.FileSystem.FileExists(backup) Then
            FileIO.FileSystem.DeleteFile(backup, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
        End If
        My.Computer.FileSystem.RenameFile(filename, My.Computer.FileSystem.GetName(backup))
    End Sub
    Public Sub Save()
        If isConverted = False Then Me.Convert()
        ' Only File mode has a file name, so in the other modes this overload writes nothing.
        If Mode <> ConvertMode.File Then Exit Sub
        ' After the rename the original path is free, so WriteAllText creates a new file; with
        ' BackupFile off it overwrites the file in place.
        If My.Computer.FileSystem.FileExists(filename) Then SaveBackupFile()
        My.Computer.FileSystem.WriteAllText(filename, DestinationString, False)
    End Sub

    Public Sub Save(ByVal code As Encoding)
        If isConverted = False Then Me.Convert()
        If Mode <> ConvertMode.File Then Exit Sub
        If My.Computer.FileSystem.FileExists(filename) Then SaveBackupFile()
        ' Same as the parameterless Save, but writes the text in the given encoding.
        My.Computer.FileSystem.WriteAllText(filename, DestinationString, False, code)
    End Sub

    Public Sub Save(ByVal filename As String)
        If isConverted = False Then Me.Convert()
        ' Only Converting mode holds raw encoded bytes, so this overload writes the destination
        ' stream unchanged and does nothing in the other modes.
        If Mode <> ConvertMode.Converting Then Exit Sub
        My.Computer.FileSystem.WriteAllBytes(filename, msDestination.ToArray, False)
    End Sub
#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean ' 偵測多餘的呼叫

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Both streams are closed only on the first explicit dispose; later calls do nothing.
        If Not Me.disposedValue Then
            If disposing Then
                msDestination.Close()
                msSource.Close()
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' 新增這個程式碼正確地實作可處置的模式。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' 不要變更這個程式碼。請將清除程式碼放在上方的 Dispose(disposing As Boolean) 中。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#Region "Shared Function"
    Public Shared Function Convert(ByVal srcEncoding As Encoding, ByVal dstEncoding As Encoding, ByVal str As String) As Byte()
        If String.IsNullOrEmpty(str) Then Return Nothing
        Dim srcBytes As Byte() = srcEncoding.GetBytes(str)
        ' Example: "A" with UTF-8 as source gives byte 41, and converting that to Encoding.Unicode
        ' yields 41 00.
        Return Encoding.Convert(srcEncoding, dstEncoding, srcBytes)
    End Function

    Public Shared Function Convert(ByVal srcEncoding As Encoding, ByVal str As String) As String
        If String.IsNullOrEmpty(str) Then Return String.Empty
        ' Encodes with the system default code page, then decodes those bytes as srcEncoding, so
        ' the string is reinterpreted rather than transcoded; with srcEncoding equal to
        ' Encoding.Default, characters that code page can represent come back unchanged.
        Dim srcBytes As Byte() = Encoding.[Default].GetBytes(str)
        Return srcEncoding.GetString(srcBytes)
    End Function

    Public Shared Function ToSimplifiedChinese(ByVal str As String) As String
        If String.IsNullOrEmpty(str) Then Return String.Empty
        ' Null or empty input returns an empty string without reaching the library converter.
        Return Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter.ChineseConverter.Convert(str, Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter.ChineseConversionDirection.TraditionalToSimplified)
    End Function

    Public Shared Function ToTraditionalChinese(ByVal str As String) As String
        If String.IsNullOrEmpty(str) Then Return String.Empty
        Return Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter.ChineseConverter.Convert(str, Microsoft.International.Converters.TraditionalChineseToSimplifiedConverter.ChineseConversionDirection.SimplifiedToTraditional)
    End Function

    Public Shared Function ToNarrow(ByVal str As String) As String
        If String.IsNullOrEmpty(str) Then Return String.Empty
        ' Turns full-width characters into half-width ones, for example U+FF21 "Ａ" into "A";
        ' ToWide does the reverse.
        Return StrConv(str, VbStrConv.Narrow) '轉半型:VBString.Text.StrConv()
    End Function

    Public Shared Function ToWide(ByVal str As String) As String
        If String.IsNullOrEmpty(str) Then Return String.Empty
        Return StrConv(str, VbStrConv.Wide) '轉全型:VBString.Text.StrConv()
    End Function

#End Region

End Class
