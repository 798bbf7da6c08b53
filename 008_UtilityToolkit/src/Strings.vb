Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.IO
Imports System.Collections.Specialized

''' <summary>
''' Holds only Shared members, so callers use it without creating an instance; the regexes and the
''' file-name character cache below are shared by every caller.
''' </summary>
Public NotInheritable Class Strings

    ''' <summary>
    ''' Encrypt and Decrypt both use this as the CBC initialisation vector. Its encoded length must
    ''' equal RijndaelManaged's default 128-bit block, which is 16 bytes. Encrypt encodes it as
    ''' UTF-8 and Decrypt as ASCII, so both sides get the same bytes only while it holds plain ASCII
    ''' characters.
    ''' </summary>
    Private Const initVector As String = "IV_PLACEHOLDER16"      ' 16 chars
    ''' <summary>
    ''' Salt for Rfc2898DeriveBytes in both Encrypt and Decrypt. Changing it changes every derived
    ''' key, so text encrypted earlier will no longer decrypt. Rfc2898DeriveBytes rejects salts
    ''' shorter than 8 bytes.
    ''' </summary>
    Private Const PassCodeSalt As String = "SALT_PLACEHOLDER"    ' any length
    ''' <summary>
    ''' Key length in bits; keysize / 8 asks Rfc2898DeriveBytes for 32 bytes of key material.
    ''' </summary>
    Private Const keysize As Integer = 256

    ''' <summary>
    ''' Filled the first time GetInvalidFileNameChars runs and reused after that; read through
    ''' BadListOfFileNameCharacters so it is never used while still Nothing.
    ''' </summary>
    Private Shared _BadListOfFileNameCharacters As Char()

    ''' <summary>
    ''' Matches ASCII control characters 0 to 31 and DEL (127), one character per match.
    ''' </summary>
    Private Shared rxControlCharacters As New Regex("[\x00-\x1F\x7F]", RegexOptions.Compiled)
    ''' <summary>
    ''' Matches "&lt;" followed by a character that is neither whitespace nor "=", then lazily up to
    ''' the first "&gt;". So "a &lt; b" is not treated as a tag but "&lt;p class=x&gt;" is;
    ''' Singleline lets a tag span line breaks.
    ''' </summary>
    Private Shared rxStripHtml As New Regex("<[^\s=].*?>", RegexOptions.Compiled + RegexOptions.Singleline)
    ''' <summary>
    ''' Matches "&lt;" followed by a character that is not a space or digit, so "x&lt;5" is not
    ''' taken as markup but "x&lt;b" is.
    ''' </summary>
    Private Shared rxDetectHTML As New Regex("<[^\x20\s\d]", RegexOptions.Compiled)
    ''' <summary>
    ''' Matches &lt;br&gt;, &lt;br/&gt;, &lt;br /&gt;, &lt;/p&gt; and &lt;/li&gt; in any case;
    ''' StripHTML turns these into line breaks before removing the other tags.
    ''' </summary>
    Private Shared rxHTMLBreaks As New Regex("<(br\s*(/{0,1})|/p|/li)>", RegexOptions.IgnoreCase + RegexOptions.Compiled)

    ''' <summary>
    ''' Parallel to HTMLEntityReplacements: the entity at index i is replaced by the string at the
    ''' same index, in array order.
    ''' </summary>
    Private Shared ReadOnly HTMLEntities As String() = New String() {"&nbsp;", "&amp;", "&lt;", "&gt;", "&apos;", "&quot;"}
    Private Shared ReadOnly HTMLEntityReplacements As String() = New String() {" ", "&", "<", ">", "'", """"}
    ''' <summary>
    ''' CrLf comes first so that a CR-LF pair is found as one break.
    ''' </summary>
    Private Shared ReadOnly PlainTextBreaks As String() = New String() {vbCrLf, vbCr, vbLf}

    Public Shared ReadOnly UnixEpoch As New DateTime(1970, 1, 1)

    ''' <summary>
    ''' Trims the path and ensures exactly one trailing backslash is present: "C:\tmp " gives
    ''' "C:\tmp\", "C:\tmp\" is returned trimmed, and Nothing gives "".
    ''' </summary>
    Public Shared Function AddBS(cPath As String) As String
        If cPath Is Nothing Then Return ""
        If cPath.Trim.EndsWith("\") Then Return cPath.Trim
        Return (cPath.Trim + "\")
    End Function

    ''' <summary>
    ''' Defaults to UTF-16 little-endian decoding, which matches the bytes StringToByteArray
    ''' produces.
    ''' </summary>
    Public Shared Function ByteArrayToString(bData As Byte()) As String
        Return ByteArrayToString(bData, False)
    End Function

    ''' <summary>
    ''' Nothing or an empty array gives "". In ASCII mode, bytes above 127 decode to "?".
    ''' </summary>
    Public Shared Function ByteArrayToString(bData As Byte(), asciiEncoded As Boolean) As String

        If (bData Is Nothing OrElse bData.Length = 0) Then Return ""

        If (asciiEncoded) Then
            Dim sEncoder As ASCIIEncoding = New ASCIIEncoding
            Return sEncoder.GetString(bData)
        End If

        Dim encoder As New UnicodeEncoding
        Return encoder.GetString(bData)

    End Function

    ''' <summary>
    ''' UTF-16 little-endian with no byte-order mark, two bytes per character; "AB" gives 41 00 42
    ''' 00. Nothing is passed through as Nothing rather than an empty array.
    ''' </summary>
    Public Shared Function StringToByteArray(value As String) As Byte()
        If (value Is Nothing) Then Return Nothing
        Return (New UnicodeEncoding(False, False)).GetBytes(value)
    End Function

    ''' <summary>
    ''' ASCIIEncoding replaces any character above 127 with "?", so the round trip is lossless only
    ''' for ASCII text.
    ''' </summary>
    Public Shared Function StringToAsciiByteArray(value As String) As Byte()
        If (value Is Nothing) Then Return Nothing
        Return (New ASCIIEncoding()).GetBytes(value)
    End Function

    ''' <summary>
    ''' An empty extension is passed as Nothing, which makes Path.ChangeExtension remove the
    ''' extension. ("a.txt", "log") gives "a.log" and ("a.txt", "") gives "a". If the framework call
    ''' throws, the failure is traced and LegacyChangeExt builds the result by hand.
    ''' </summary>
    Public Shared Function ChangeExt(cFileName As String, cExtension As String) As String

        Dim newPath As String

        If cFileName Is Nothing Then Return ""
        If cExtension Is Nothing Then cExtension = ""

        Try
            newPath = Path.ChangeExtension(cFileName, If(cExtension.Length = 0, Nothing, cExtension))
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: ChangeExt([{2}],{3}) failed, using legacy algorithm - {1}", DateAndTime.Now.ToString(Sys.TraceTimeFormat), ex.ToString, cFileName, cExtension))
            newPath = LegacyChangeExt(cFileName, cExtension)
        End Try

        Return newPath

    End Function

    ''' <summary>
    ''' iDot and iBackSlash are 1-based positions of the last "." and "\" (0 when absent). When
    ''' there is no dot, or the last dot sits in a folder name, the extension is appended.
    ''' ("c:\a.b\file", "txt") has iDot 5 and iBackSlash 7, so it gives "c:\a.b\file.txt". Otherwise
    ''' the text is kept up to the dot and the extension is added; with an empty extension the dot
    ''' is dropped too, so ("x.doc", "") gives "x". Left here is this class's own Left.
    ''' </summary>
    Private Shared Function LegacyChangeExt(cFileName As String, cExtension As String) As String

        Dim iDot As Integer, iBackSlash As Integer

        If cFileName Is Nothing Then Return ""
        If cExtension Is Nothing Then cExtension = ""

        iDot = (cFileName.LastIndexOf("."c) + 1)
        iBackSlash = (cFileName.LastIndexOf("\"c) + 1)

        If (iDot < 1 OrElse iBackSlash > iDot) Then
            Return (cFileName + If(cExtension <> "", "." & cExtension, ""))
        End If
        Return (Left(cFileName, iDot - If(cExtension <> "", 0, 1)) & cExtension)

    End Function

    ''' <summary>
    ''' A null or empty name returns "" without touching the disk. Any read failure is traced and
    ''' rethrown, and the reader is closed in Finally on both paths. File.OpenText reads UTF-8
    ''' unless a byte-order mark says otherwise.
    ''' </summary>
    Public Shared Function FileToStr(cFileName As String) As String

        Dim oFileStream As StreamReader = Nothing
        Dim retVal As String = String.Empty

        If (cFileName Is Nothing OrElse cFileName = "") Then Return String.Empty

        Try
            oFileStream = File.OpenText(cFileName)
            retVal = oFileStream.ReadToEnd()
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: FileToStr() failed - {1}", DateAndTime.Now.ToString(Sys.TraceTimeFormat), ex.ToString))
            Throw
        Finally
            If Not (oFileStream Is Nothing) Then
                oFileStream.Close()
                oFileStream.Dispose()
            End If
        End Try

        Return retVal

    End Function

    ''' <summary>
    ''' Keeps only the file name part of cFileName and places it under cPath, adding a backslash if
    ''' needed. ("d:\old\a.txt", "c:\new") gives "c:\new\a.txt"; a blank cPath returns the bare
    ''' name.
    ''' </summary>
    Public Shared Function ForcePath(cFileName As String, cPath As String) As String

        If (cFileName Is Nothing OrElse cFileName = "") Then Return ""
        If (cPath Is Nothing) Then cPath = ""

        cPath = cPath.Trim()
        cFileName = JustFName(cFileName.Trim())

        If (cPath.Length = 0) Then Return cFileName
        If (cPath(cPath.Length - 1) = "\"c) Then Return (cPath + cFileName)
        Return (cPath + "\" & cFileName)

    End Function

    ''' <summary>
    ''' Source is ByRef, so repeated calls walk through a delimited list. With Source "a; b;c", the
    ''' first call returns "a" and leaves " b;c", and the next call trims that and returns "b". A
    ''' trailing delimiter leaves Source empty. A missing or empty Delim falls back to ";".
    ''' </summary>
    Public Shared Function GetToken(ByRef Source As String, Delim As String) As String

        ' Return token at front of source, removing that token and delimiter from source

        Dim Hold As String
        Dim nSrc As Integer

        If (Source Is Nothing OrElse Source = "") Then Return ""
        If (Delim Is Nothing OrElse Delim = "") Then Delim = ";"

        Source = Source.Trim()
        nSrc = Source.IndexOf(Delim)
        If (nSrc >= 0) Then
            Hold = Source.Substring(0, nSrc)
            If ((nSrc + Delim.Length) < Source.Length) Then
                Source = Source.Remove(0, (nSrc + Delim.Length))
            Else
                Source = ""
            End If
        Else
            Hold = Source
            Source = ""
        End If
        ' Only spaces are trimmed from the token; Source itself was trimmed of all whitespace
        ' before the search.
        Return Hold.Trim(New Char() {" "c})

    End Function

    ''' <summary>
    ''' GetDirectoryRoot gives "C:\" for "C:\dir\f.txt", and removing backslashes leaves "C:". A UNC
    ''' root such as "\\server\share" becomes "servershare".
    ''' </summary>
    Public Shared Function JustDrive(cPath As String) As String
        If cPath Is Nothing OrElse cPath = "" Then Return ""
        Return Directory.GetDirectoryRoot(cPath).Replace("\", "")
    End Function

    ''' <summary>
    ''' Bad characters are first replaced with "-" so Path.GetExtension gets a name with no invalid
    ''' characters. Separators are in that list, so a full path is handled as one name. The result
    ''' keeps its leading dot, e.g. ".txt", and is "" when there is none.
    ''' </summary>
    Public Shared Function JustExt(cFileName As String) As String

        If cFileName Is Nothing OrElse cFileName = "" Then Return String.Empty
        cFileName = SafeFName(cFileName, "-", False)
        Return Path.GetExtension(cFileName)

    End Function

    ''' <summary>
    ''' Returns the text after the last directory separator, so "c:\d\a.txt" gives "a.txt" and
    ''' "c:\d\" gives "".
    ''' </summary>
    Public Shared Function JustFName(cFileName As String) As String

        If cFileName Is Nothing OrElse String.IsNullOrEmpty(cFileName) Then Return String.Empty
        Return Path.GetFileName(cFileName)

    End Function

    ''' <summary>
    ''' The framework's invalid file-name characters plus ";", "+" and "%", each added only if not
    ''' already present. It is built once into the shared cache and returned as a new string on
    ''' every call.
    ''' </summary>
    Public Shared Function GetInvalidFileNameChars() As String

        If (_BadListOfFileNameCharacters Is Nothing) Then

            Dim workList As New List(Of Char)()
            workList.AddRange(System.IO.Path.GetInvalidFileNameChars())
            For Each c As Char In {";"c, "+"c, "%"c}
                If (Not workList.Contains(c)) Then
                    workList.Add(c)
                End If
            Next
            _BadListOfFileNameCharacters = workList.ToArray()

        End If
        Return New String(_BadListOfFileNameCharacters)
    End Function

    ''' <summary>
    ''' Only the final path segment is checked. If anything throws, for example a Nothing argument
    ''' reaching IndexOfAny, the answer is True.
    ''' </summary>
    Public Shared Function AnyBadCharactersInFileName(fileName As String) As Boolean
        Try
            fileName = Path.GetFileName(fileName)
            Return (fileName.IndexOfAny(BadListOfFileNameCharacters) >= 0)
        Catch ex As Exception
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Each bad character present is replaced everywhere by replacementChar, and the loop stops as
    ''' soon as none remain. ("a:b?.txt", "_") gives "a_b_.txt". With includesPath, only the name
    ''' part is cleaned and the untouched folder is joined back on; without it, thePath stays "" and
    ''' Path.Combine returns the name alone.
    ''' </summary>
    Public Shared Function SafeFName(fileName As String, replacementChar As String, Optional includesPath As Boolean = False) As String

        Dim thePath As String = ""

        If (includesPath) Then
            thePath = JustPath(fileName)
            fileName = JustFName(fileName)
        End If

        If (fileName.IndexOfAny(BadListOfFileNameCharacters) >= 0) Then
            For Each c As Char In BadListOfFileNameCharacters
                If (fileName.IndexOf(c) >= 0) Then
                    fileName = fileName.Replace(c, replacementChar)
                    If (fileName.IndexOfAny(BadListOfFileNameCharacters) < 0) Then Exit For
                End If
            Next
        End If

        Return Path.Combine(thePath, fileName)

    End Function

    ''' <summary>
    ''' Each control character becomes one space, so the length is kept: "a" &amp; vbTab &amp; "b"
    ''' gives "a b".
    ''' </summary>
    Public Shared Function RemoveControlCharacters(fromString As String) As String
        Return rxControlCharacters.Replace(fromString, " ")
    End Function

    Public Shared Function HasControlCharacters(fromString As String) As Boolean
        Return rxControlCharacters.IsMatch(fromString)
    End Function

    ''' <summary>
    ''' Reading this builds the cache on first use, so the file-name methods never see a Nothing
    ''' array.
    ''' </summary>
    Private Shared ReadOnly Property BadListOfFileNameCharacters As Char()
        Get
            If (_BadListOfFileNameCharacters Is Nothing) Then GetInvalidFileNameChars()
            Return _BadListOfFileNameCharacters
        End Get
    End Property

    ''' <summary>
    ''' Unlike SafeFName, invalid characters are deleted rather than replaced. The folder is checked
    ''' against the path list and the name against the stricter file-name list before they are
    ''' joined again.
    ''' </summary>
    Public Shared Function FileNameScrub(fn As String) As String

        Dim folder As String = JustPath(fn)
        Dim file As String = Path.GetFileName(fn)

        Dim invalidChars As Char() = Path.GetInvalidPathChars()

        For Each ch As Char In invalidChars
            folder = folder.Replace(ch, String.Empty)
        Next

        invalidChars = Path.GetInvalidFileNameChars()

        For Each ch As Char In invalidChars
            file = file.Replace(ch, String.Empty)
        Next

        Return System.IO.Path.Combine(folder, file)

    End Function

    ''' <summary>
    ''' Removes only the framework's invalid path characters, so separators, ":" and wildcards in
    ''' the text survive.
    ''' </summary>
    Public Shared Function FilePathScrub(fnPath As String) As String

        Dim invalidChars As Char() = Path.GetInvalidPathChars()

        For Each ch As Char In invalidChars
            fnPath = fnPath.Replace(ch, String.Empty)
        Next

        Return fnPath

    End Function

    ''' <summary>
    ''' Checks the whole string, not just the final segment, against both the invalid path
    ''' characters and the extended file-name list.
    ''' </summary>
    Public Shared Function IsFNScrubRequired(fn As String) As Boolean
        Return ((fn.IndexOfAny(Path.GetInvalidPathChars()) >= 0) OrElse
                (Not (fn.IndexOfAny(BadListOfFileNameCharacters) < 0)))
    End Function

    ''' <summary>
    ''' Trims, then returns everything before the last backslash without the backslash: "c:\d\a.txt"
    ''' gives "c:\d". A name with no backslash gives "". Forward slashes are not treated as
    ''' separators here.
    ''' </summary>
    Public Shared Function JustPath(cPath As String) As String

        If cPath Is Nothing OrElse String.IsNullOrEmpty(cPath) Then Return ""

        Dim newPath As String
        newPath = cPath.Trim()

        If (newPath.IndexOf("\"c) = -1) Then Return String.Empty
        Return newPath.Substring(0, newPath.LastIndexOf("\"c))

    End Function

    ''' <summary>
    ''' Takes the file name and cuts at its last dot, so "c:\d\a.b.txt" gives "a.b". A name with no
    ''' dot comes back whole.
    ''' </summary>
    Public Shared Function JustStem(cPath As String) As String
        Dim newPath As String

        If cPath Is Nothing OrElse cPath = "" Then Return ""

        newPath = JustFName(cPath.Trim())
        If newPath.IndexOf(".") = -1 Then Return newPath
        Return newPath.Substring(0, newPath.LastIndexOf("."c))

    End Function

    ''' <summary>
    ''' Never throws on range. A negative count, Nothing or "" gives "", and a count at or past the
    ''' length gives the whole string; Left("abc", 2) gives "ab".
    ''' </summary>
    Public Shared Function Left(cExpression As String, nDigits As Integer) As String
        If (nDigits < 0) Then Return ""
        If (cExpression Is Nothing OrElse cExpression = "") Then Return ""
        If (nDigits >= cExpression.Length) Then Return cExpression
        Return cExpression.Substring(0, nDigits)
    End Function

    ''' <summary>
    ''' Same rules as Left, taken from the end: Right("abcd", 2) gives "cd". Here a count of zero
    ''' also returns "".
    ''' </summary>
    Public Shared Function Right(cExpression As String, nDigits As Integer) As String
        If (nDigits <= 0) Then Return ""
        If (cExpression Is Nothing OrElse cExpression = "") Then Return ""
        If (nDigits >= cExpression.Length) Then Return cExpression
        Return cExpression.Substring((cExpression.Length - nDigits))
    End Function

    ''' <summary>
    ''' Any existing file is deleted first and then opened with CreateNew. If another process
    ''' creates the file between those steps, the open fails and the exception is traced and
    ''' rethrown. StreamWriter writes UTF-8 by default.
    ''' </summary>
    Public Shared Sub StrToFile(cExpression As String, cFileName As String)

        If File.Exists(cFileName) Then
            ' Attempt to overwrite file without using CreateNew as occasionally we get a 'Access to the path ... is denied'
            ' error which can be resolved by waiting a few seconds and attempting to overwrite the target file again
            ' See InputIFiles
            Try
                File.Delete(cFileName)
            Catch ex As Exception
                ' A delete that threw is tolerated when the file is gone anyway; only a file that
                ' still exists stops the write.
                If File.Exists(cFileName) Then
                    Trace.WriteLine(String.Format("{0}: StrToFile() replace/delete failed - {1}", DateAndTime.Now.ToString(Sys.TraceTimeFormat), ex.ToString))
                    Throw
                End If
            End Try
        End If

        Dim oFileStream As FileStream = Nothing
        Dim oStreamWriter As StreamWriter = Nothing

        Try
            oFileStream = New FileStream(cFileName, FileMode.CreateNew, FileAccess.ReadWrite)
            oStreamWriter = New StreamWriter(oFileStream)
            oStreamWriter.Write(cExpression)
            oStreamWriter.Flush()
        Catch ex As Exception
            Trace.WriteLine(String.Format("{0}: StrToFile() write failed - {1}", DateAndTime.Now.ToString(Sys.TraceTimeFormat), ex.ToString))
            Throw
        Finally
            ' The writer is closed before the stream, so its buffer is flushed into a still-open
            ' stream.
            If Not (oStreamWriter Is Nothing) Then
                oStreamWriter.Close()
                oStreamWriter.Dispose()
            End If

            If Not (oFileStream Is Nothing) Then
                oFileStream.Close()
                oFileStream.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' In additive mode OpenOrCreate keeps the old contents and the seek to the end appends.
    ''' Otherwise Create truncates the file, so the same seek lands at position 0 and the text
    ''' replaces it.
    ''' </summary>
    Public Shared Sub StrToFile(cExpression As String, cFileName As String, lAdditive As Boolean)

        Dim oFileStream As New FileStream(cFileName, If(lAdditive, FileMode.OpenOrCreate, FileMode.Create), FileAccess.ReadWrite)
        Dim oStreamWriter As New StreamWriter(oFileStream)

        oStreamWriter.BaseStream.Seek(0, SeekOrigin.End)
        oStreamWriter.Write(cExpression)
        oStreamWriter.Flush()
        oStreamWriter.Close()
        oFileStream.Close()

    End Sub

    ''' <summary>
    ''' Reads one value from text such as "a=1; b=2;". The key must start the text or follow
    ''' whitespace or ";", is matched ignoring case, and runs to the next ";". A missing key gives
    ''' "".
    ''' </summary>
    Public Shared Function GetValueItem(sSource As String, sKey As String) As String

        If String.IsNullOrEmpty(sSource) Then Return String.Empty

        If Not sKey.EndsWith("=") Then sKey = sKey & "="

        Dim i As Integer = sSource.IndexOf(sKey, StringComparison.CurrentCultureIgnoreCase)
        ' Skips matches embedded in a longer key. In "ba=1; a=2", key "a=" first hits index 1
        ' after "b", so the search moves on to index 6 and returns "2".
        Do While (i > 0) AndAlso Not (Char.IsWhiteSpace(sSource(i - 1)) OrElse sSource(i - 1) = ";"c)
            i = sSource.IndexOf(sKey, i + 1, StringComparison.CurrentCultureIgnoreCase)
        Loop

        If (i > -1) Then
            Dim s As String = sSource.Substring(i + sKey.Length())
            Return GetToken(s, ";")
        End If
        Return ("")
    End Function

    ''' <summary>
    ''' Any value that is missing or not numeric yields defaultValue. A value such as "2.6" passes
    ''' IsNumeric and converts to 3, because the string conversion rounds.
    ''' </summary>
    Public Shared Function GetValueItem(sSource As String, sKey As String, defaultValue As Integer) As Integer

        Dim asString As String = GetValueItem(sSource, sKey)

        If (Not IsNumeric(asString)) Then asString = defaultValue.ToString()

        Return CType(asString, Integer)

    End Function

    ''' <summary>
    ''' The default is formatted and parsed back through the current culture, so a missing key
    ''' returns the default value.
    ''' </summary>
    Public Shared Function GetValueItem(sSource As String, sKey As String, defaultValue As Double) As Double

        Dim asString As String = GetValueItem(sSource, sKey)

        If (Not IsNumeric(asString)) Then asString = defaultValue.ToString()

        Return CType(asString, Double)

    End Function

    ''' <summary>
    ''' The default is used only when the value is empty and the key text appears nowhere in the
    ''' source. "k=;" returns "" rather than the default. The search here uses the key without the
    ''' "=" that the inner call appends.
    ''' </summary>
    Public Shared Function GetValueItem(sSource As String, sKey As String, defaultValue As String) As String

        Dim retVal As String = GetValueItem(sSource, sKey)

        If (retVal.Length = 0) AndAlso sSource.IndexOf(sKey, StringComparison.CurrentCultureIgnoreCase) < 0 Then
            retVal = defaultValue
        End If
        Return retVal

    End Function

    ''' <summary>
    ''' A missing key or empty source gives defaultValue. A key that is present but empty, "0", or
    ''' starting with F or N (such as "false" or "No") gives False. Any other value, such as "1",
    ''' "yes" or "true", gives True.
    ''' </summary>
    Public Shared Function GetValueItem(sSource As String, sKey As String, defaultValue As Boolean) As Boolean

        Dim retValString As String = GetValueItem(sSource, sKey)
        Dim retVal As Boolean

        If (retValString.Length = 0) AndAlso (String.IsNullOrEmpty(sSource) OrElse sSource.IndexOf(sKey, StringComparison.CurrentCultureIgnoreCase) < 0) Then
            retVal = defaultValue
        ElseIf (retValString.Length = 0) OrElse (retValString = "0") OrElse retValString.StartsWith("F", StringComparison.CurrentCultureIgnoreCase) OrElse retValString.StartsWith("N", StringComparison.CurrentCultureIgnoreCase) Then
            retVal = False
        Else
            retVal = True
        End If

        Return retVal

    End Function

    ''' <summary>
    ''' Removes the key's existing entry, if any, and always appends " key=value;" at the end.
    ''' Unlike GetValueItem, the key match here is case-sensitive. ("a=1; b=2;", "a", "9") gives "
    ''' b=2; a=9;", with the leading spaces kept.
    ''' </summary>
    Public Shared Function SetValueItem(sSource As String, sKey As String, sValue As String) As String
        Dim iPos As Integer
        Dim retVal As String, workVal As String

        If (Not sKey.EndsWith("=")) Then sKey = sKey & "="
        iPos = sSource.IndexOf(sKey)
        Do While (iPos > 0) AndAlso Not (Char.IsWhiteSpace(sSource(iPos - 1)) OrElse sSource(iPos - 1) = ";"c)
            iPos = sSource.IndexOf(sKey, iPos + 1)
        Loop

        If (iPos > -1) Then

            ' Microsoft.VisualBasic.Strings.Left is named in full because this class's own Left
            ' would otherwise be chosen.
            retVal = Microsoft.VisualBasic.Strings.Left(sSource, iPos)
            workVal = sSource.Substring(iPos + sKey.Length())
            ' GetToken is called for its ByRef effect: it cuts the old value and its ";" off the
            ' front of workVal.
            Dim oldItem As String = GetToken(workVal, ";")
            retVal = retVal & " " & workVal
        Else
            retVal = sSource
        End If

        retVal = retVal.TrimEnd() & " " & sKey & (sValue.ToString.Trim() & ";")

        Return retVal

    End Function

    ''' <summary>
    ''' Adds space-separated words from sourceString while each fits, and stops at the first word
    ''' that does not. Shorter words after it are not tried. Because the check uses &lt; before
    ''' adding one space, the result never exceeds maxLength. ("Re:", "hello big world", " ", 15)
    ''' gives "Re: hello big", 13 characters.
    ''' </summary>
    Public Shared Function AppendWordsThatFit(targetString As String, sourceString As String, firstSeparator As String, maxLength As Integer) As String

        Dim words As String() = sourceString.Split(" "c)
        Dim sb As New System.Text.StringBuilder(targetString, (maxLength + 10))

        If (words.Length > 0) Then

            If (targetString.Length + words(0).Length) < maxLength Then
                ' Each word is already preceded by a space, so a lone space separator would double
                ' it and is dropped.
                If (firstSeparator.Length = 1) AndAlso (firstSeparator = " ") Then firstSeparator = String.Empty
                sb.Append(firstSeparator)
            End If

            For Each sWord As String In words
                If sb.Length + sWord.Length < maxLength Then
                    sb.Append(" "c)
                    sb.Append(sWord)
                Else
                    Exit For
                End If
            Next
        End If

        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Each lowercase "x" in the mask takes the next input character, other mask characters are
    ''' copied as they are, "x" positions left after the input runs out become spaces, and input
    ''' beyond the mask is appended. ("5551234", "(xxx) xxx-xxxx") gives "(555) 123-4" followed by
    ''' three spaces.
    ''' </summary>
    Public Shared Function MaskString(inputString As String, inputMask As String) As String

        If (inputString Is Nothing OrElse inputString.Length = 0) Then Return String.Empty
        If (inputMask Is Nothing) Then Return inputString

        Dim sb As New StringBuilder((inputString.Length + inputMask.Length))
        Dim c As Char

        sb.Length = 0

        For Each c In inputMask

            If (c = "x"c AndAlso inputString.Length > 0) Then
                sb.Append(inputString.Substring(0, 1))
                inputString = inputString.Substring(1)
            ElseIf (c = "x"c) Then
                sb.Append(" "c)
            Else
                sb.Append(c)
            End If

        Next

        sb.Append(inputString)

        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Trailing spaces are trimmed first, and the loop exits as soon as the input is used up, so no
    ''' padding or trailing literals follow. ("5551234", "(xxx) xxx-xxxx") gives "(555) 123-4", and
    ''' "555" gives "(555" because the exit comes before ")".
    ''' </summary>
    Public Shared Function MaskStringShort(inputString As String, inputMask As String) As String

        If (inputString Is Nothing OrElse inputString.TrimEnd.Length = 0) Then Return String.Empty
        If (inputMask Is Nothing) Then Return inputString

        Dim sb As New StringBuilder((inputString.Length + inputMask.Length))
        Dim c As Char

        inputString = inputString.TrimEnd()
        sb.Length = 0

        For Each c In inputMask

            If (c = "x"c AndAlso inputString.Length > 0) Then
                sb.Append(inputString.Substring(0, 1))
                inputString = inputString.Substring(1)
                If (inputString.Length = 0) Then
                    Exit For
                Else
                    Continue For
                End If

            ElseIf (c = "x"c) Then
                sb.Append(" "c)
            Else
                sb.Append(c)
            End If

        Next

        sb.Append(inputString)

        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Undoes MaskString. foundChars holds the mask's literals in order, and p indexes the next
    ''' literal expected. ("(555) 123-4567", "(xxx) xxx-xxxx") strips "(", ")", " " and "-" as they
    ''' appear and gives "5551234567".
    ''' </summary>
    Public Shared Function RemoveMask(inputString As String, inputMask As String) As String

        If (inputString Is Nothing OrElse inputString.Length = 0) Then Return ""
        If (inputMask Is Nothing) Then Return inputString

        Dim sb As New StringBuilder((inputString.Length + inputMask.Length))
        Dim foundChars As Char()
        Dim c As Char
        Dim p As Integer = 0

        foundChars = inputMask.Replace("x", "").ToCharArray
        sb.Length = 0

        For Each c In inputMask

            ' The input shows the next literal where the mask wants a data character, so one was
            ' deleted and a space holds its place. "(55) 123-4567" gives "55 1234567".
            If foundChars.Length > p AndAlso inputString.StartsWith(foundChars(p)) AndAlso c = "x" Then
                'If we have a mask character and mask was an x then a literal was removed
                sb.Append(" ")
            ElseIf c = "x"c AndAlso inputString.Length > 0 Then
                sb.Append(inputString.Substring(0, 1))
                inputString = inputString.Substring(1)
            Else
                'if we have a mask character then the auto inserted character was removed 
                If inputString.StartsWith(c) Then
                    inputString = inputString.Substring(1)
                Else
                    ' The literal is not at the front. Everything up to and including its first
                    ' occurrence is dropped only when the input holds more copies of it than the
                    ' mask has literals left from p on.
                    If inputString.Split(c).Length > (foundChars.Length - p + 1) Then
                        inputString = inputString.Substring(inputString.IndexOf(c) + 1)
                    End If
                End If
                p += 1
            End If
        Next

        sb.Append(inputString)

        Return sb.ToString()

    End Function

    ''' <summary>
    ''' Case-sensitive, in array order, so "&amp;nbsp;" becomes a plain space and "&amp;quot;"
    ''' becomes a double quote.
    ''' </summary>
    Public Shared Function ResolveHTMLEntities(input As String) As String
        Dim workString = input
        For i As Integer = 0 To HTMLEntities.Length - 1
            workString = workString.Replace(HTMLEntities(i), HTMLEntityReplacements(i))
        Next
        Return (workString)
    End Function

    ''' <summary>
    ''' Tag removal runs only when something tag-like is present. CR becomes a space and LF is
    ''' removed, then break tags become CrLf and the other tags are deleted.
    ''' "&lt;p&gt;a&lt;/p&gt;&lt;p&gt;b&lt;/p&gt;" gives "a" CrLf "b" CrLf. Entities are always
    ''' resolved. A positive maxLength over the limit trims and then cuts to maxLength - 1
    ''' characters.
    ''' </summary>
    Public Shared Function StripHTML(input As String, maxLength As Integer) As String
        Dim workString = input

        If (rxStripHtml.IsMatch(workString)) Then
            workString = workString.Replace(ControlChars.Cr, " ").Replace(ControlChars.Lf, String.Empty)
            workString = rxHTMLBreaks.Replace(workString, ControlChars.CrLf)
            ' Several trailing breaks, as from nested closing tags, are collapsed to one CrLf.
            If (workString.EndsWith(ControlChars.CrLf)) Then
                workString = workString.TrimEnd(New Char() {ControlChars.Cr, ControlChars.Lf}) & ControlChars.CrLf
            End If
            workString = rxStripHtml.Replace(workString, String.Empty)
        End If

        workString = ResolveHTMLEntities(workString)

        If (maxLength > 0 AndAlso workString.Length > maxLength) Then
            workString = workString.Trim()
            If (workString.Length > maxLength) Then workString = workString.Substring(0, (maxLength - 1)).Trim()
        End If

        Return (workString)
    End Function

    ''' <summary>
    ''' Any listed entity, in any case, counts as HTML. Otherwise "&lt;" must be followed by a
    ''' non-space, non-digit character: "a &lt; b" is False and "x&lt;y" is True.
    ''' </summary>
    Public Shared Function ContainsHTML(theValue As String) As Boolean
        For Each sEntity As String In HTMLEntities
            If (theValue.IndexOf(sEntity, StringComparison.CurrentCultureIgnoreCase) <> -1) Then Return True
        Next
        Return rxDetectHTML.IsMatch(theValue)
    End Function

    ''' <summary>
    ''' "$0" keeps the original break after the inserted "&lt;br /&gt;". Because "\r\n" is tried
    ''' first, a CR-LF pair gets one tag, not two.
    ''' </summary>
    Public Shared Function PlainTextToolTipBreaks(workText As String, assumeIsPlainText As Boolean) As String
        If (assumeIsPlainText OrElse (Not (ContainsHTML(workText)))) Then
            workText = Regex.Replace(workText, "\r\n|\r|\n", "<br />$0")
        End If
        Return (workText)
    End Function

    ''' <summary>
    ''' Text that looks like HTML is not checked for breaks unless assumeIsPlainText is set.
    ''' </summary>
    Public Shared Function PlainTextHasLineBreaks(workText As String, assumeIsPlainText As Boolean) As Boolean
        If (assumeIsPlainText OrElse (Not (ContainsHTML(workText)))) Then
            For Each PlainTextBreak In PlainTextBreaks
                If (workText.IndexOf(PlainTextBreak) > 0) Then Return (True)
            Next
        End If
        Return (False)
    End Function

#Region " Expand $$Column Name$$ in Text "

    ''' <summary>
    ''' For each column, looks first for "$$" + upper-case prefix + upper-case column name + "$$",
    ''' then for the column name as written. With prefix "req" and column "Name", that is
    ''' "$$REQNAME$$" and then "$$REQName$$". Every occurrence of whichever form was found is
    ''' replaced.
    ''' </summary>
    Public Shared Function ExpandColumnMarkers(theSource As String, tablePrefix As String, dataRec As DataRow) As String

        For Each col As DataColumn In dataRec.Table.Columns

            Dim sMarker = "$$" & tablePrefix.ToUpper() & col.ColumnName.ToUpper() & "$$"
            Dim i As Integer = theSource.IndexOf(sMarker)

            If (i < 0) Then
                sMarker = "$$" & tablePrefix.ToUpper() & col.ColumnName & "$$"
                i = theSource.IndexOf(sMarker)
            End If

            If (i >= 0) Then

                Dim cValue As String = String.Empty

                If (col.DataType Is GetType(Guid)) Then
                    sMarker = String.Empty   ' Don't do anything in the case of a Guid column

                ElseIf (col.DataType Is GetType(DateTime)) Then

                    ' A null date becomes "" except in a column named "due", where the wording "at
                    ' your convenience" is used.
                    If (dataRec.IsNull(col)) Then
                        cValue = ""
                        If (col.ColumnName.ToLower() = "due") Then cValue = "at your convenience"
                    Else
                        Dim dValue As DateTime = DirectCast(dataRec(col), DateTime)
                        cValue = dValue.ToLongDateString()
                        ' The time is added only when the value is not exactly midnight.
                        If (dValue.TimeOfDay.TotalMinutes > 0) Then cValue &= " " & dValue.ToLongTimeString()
                        ' A "due" value reads as "by " followed by the date, matching the null
                        ' wording above.
                        If (col.ColumnName.ToLower() = "due") Then cValue = "by " & cValue
                    End If
                ElseIf (theSource.IndexOf(sMarker) >= 0) Then

                    cValue = DataAccessLayerBase.ColumnValueString(dataRec(col), String.Empty)

                    If cValue.Length > 0 Then
                        cValue = cValue.TrimEnd()
                        ' The "request" column is wrapped in a paragraph tag, so its marker should
                        ' sit in HTML text.
                        If col.ColumnName.ToLower() = "request" Then cValue = String.Format("<p>{0}</p>", cValue)
                    End If

                End If

                ' Guid columns cleared sMarker above, so their markers are left in the text.
                If sMarker.Length > 0 Then theSource = theSource.Replace(sMarker, cValue)

            End If

        Next

        Return theSource
    End Function

#End Region

#Region " Built on code obtained from MS article ""Writing a C# Function to Strip a User's Input"" "

    Public Shared Function CleanString(input As String) As String
        ' The default set removes phone punctuation and lowercase "x": "(555) 123-4567 x89" gives
        ' "555123456789".
        Return CleanString(input, New Char() {"("c, ")"c, "-"c, "x"c, " "c})
    End Function

    Public Shared Function CleanString(input As String, removeChars As Char()) As String

        ' StringBuilder treats a Nothing input as empty, so this gives "". The final Trim also
        ' removes tabs and other edge whitespace.
        Dim sb As New System.Text.StringBuilder(input)
        For Each removeChar As Char In removeChars
            sb.Replace(removeChar, String.Empty)
        Next
        Return sb.ToString().Trim()

    End Function

#End Region

#Region " Base 64 encryption "
    Public Shared Function Encrypt(plainText As String, passPhrase As String) As String

        Dim initVectorBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(initVector)
        Dim plainTextBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(plainText)
        Dim cipherTextBytes As Byte()
        Dim keyMaterial As Byte()
        Dim keyAlgorithm As RijndaelManaged

        ' Pass phrases shorter than 16 characters are replaced by the value of IO.HashForString.
        ' Decrypt applies the same rule, so both derive the same key.
        If passPhrase.Length < 16 Then
            passPhrase = IO.HashForString(passPhrase)
        End If

        ' Rfc2898DeriveBytes (PBKDF2, 1000 iterations by default) turns the pass phrase and salt
        ' into the 32-byte key; the same pass phrase always gives the same key.
        keyMaterial = (New Rfc2898DeriveBytes(passPhrase, Encoding.UTF8.GetBytes(PassCodeSalt))).GetBytes(CInt(keysize / 8))
        keyAlgorithm = New RijndaelManaged With {.Mode = CipherMode.CBC, .Padding = PaddingMode.PKCS7}

        Dim symmetricKey As ICryptoTransform = keyAlgorithm.CreateEncryptor(keyMaterial, initVectorBytes)
        Dim memoryStream As New MemoryStream()
        Dim cryptoStream As New CryptoStream(memoryStream, symmetricKey, CryptoStreamMode.Write)

        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        ' FlushFinalBlock writes the PKCS7-padded last block; without it the final bytes would be
        ' missing. Output is always a whole number of 16-byte blocks, so 5 bytes of text give 16
        ' bytes, or 24 Base64 characters.
        cryptoStream.FlushFinalBlock()

        cipherTextBytes = memoryStream.ToArray()

        memoryStream.Close()
        cryptoStream.Close()

        keyAlgorithm.Clear()

        Return Convert.ToBase64String(cipherTextBytes)

    End Function

    ''' <summary>
    ''' Reverses Encrypt: Base64 decode, the same pass-phrase rule, salt, key size, IV, CBC and
    ''' PKCS7. Text that is not Base64 throws FormatException, and a wrong pass phrase normally
    ''' fails when the padding is checked.
    ''' </summary>
    Public Shared Function Decrypt(cipherText As String, passPhrase As String) As String

        Dim initVectorBytes As Byte() = System.Text.Encoding.ASCII.GetBytes(initVector)
        Dim cipherTextBytes As Byte()
        Dim keyMaterial As Byte()
        Dim keyAlgorithm As RijndaelManaged

        cipherTextBytes = Convert.FromBase64String(cipherText)

        If passPhrase.Length < 16 Then passPhrase = IO.HashForString(passPhrase)

        keyMaterial = (New Rfc2898DeriveBytes(passPhrase, Encoding.UTF8.GetBytes(PassCodeSalt))).GetBytes(CInt(keysize / 8))
        keyAlgorithm = New RijndaelManaged
        keyAlgorithm.Mode = CipherMode.CBC
        keyAlgorithm.Padding = PaddingMode.PKCS7

        Dim symmetricKey As ICryptoTransform = keyAlgorithm.CreateDecryptor(keyMaterial, initVectorBytes)
        Dim memoryStream As New MemoryStream(cipherTextBytes)
        Dim cryptoStream As New CryptoStream(memoryStream, symmetricKey, CryptoStreamMode.Read)

        ' Padding only lengthens the data, so a buffer the size of the cipher text holds the plain
        ' text. byteCount gives the real length after the padding is removed.
        Dim plainTextBytes(cipherTextBytes.Length - 1) As Byte
        Dim byteCount As Integer = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)

        memoryStream.Close()
        cryptoStream.Close()

        keyAlgorithm.Clear()

        Return System.Text.Encoding.UTF8.GetString(plainTextBytes, 0, byteCount)

    End Function

    ''' <summary>
    ''' Returns bitLen / 8 random bytes as upper-case hex, two characters per byte, so 256 bits give
    ''' 64 characters. Values of 8 or less become 128, and other values that are not multiples of 8,
    ''' such as 12, throw ArgumentException.
    ''' </summary>
    Public Shared Function GenerateKey(bitLen As Integer) As String
        If (bitLen <= 8) Then bitLen = 128
        If (bitLen Mod 8 <> 0) Then Throw New ArgumentException("bitLen must be a multiple of 8")

        Dim len As Integer = CInt(bitLen / 8) - 1
        Dim key = New Byte(len) {}
        Dim sb As New System.Text.StringBuilder((len * 2))
        Dim rnd As New RNGCryptoServiceProvider
        Dim i As Integer

        ' GetNonZeroBytes never produces 0, so "00" never appears in the result.
        rnd.GetNonZeroBytes(key)

        For i = 0 To key.Length - 1
            sb.AppendFormat("{0:X2}", key(i))
        Next

        Return sb.ToString()

    End Function

#End Region

#Region " HTML Conversion Functions for DataGrid"

    Public Shared Function SizeInBytesToString(size As Integer) As String
        Return BytesToString(size)
    End Function

    ''' <summary>
    ''' Uses 1024-based thresholds with Double division. 0 or less gives "", 1023 gives "&lt; 1KB",
    ''' 1536 gives "2KB", and 5242880 gives "5.0MB". An Integer tops out near 2.0GB.
    ''' </summary>
    Public Shared Function BytesToString(size As Integer) As String

        If size <= 0 Then Return String.Empty
        If size < 1024 Then Return "< 1KB"

        If size < (1024 * 1024) Then
            Return (String.Format("{0:F0}KB", (size / 1024)))
        End If
        If size < (1024 * 1024 * 1024) Then
            Return (String.Format("{0:F1}MB", (size / (1024 * 1024))))
        End If
        Return (String.Format("{0:N1}GB", (size / (1024 * 1024 * 1024))))
    End Function

    ''' <summary>
    ''' Builds a custom TimeSpan format. Hours and minutes are included only when the total span
    ''' exceeds one hour or one minute, and seconds always show one decimal. 90 seconds gives "1m
    ''' 30.0s", and 2h 5m 3.4s gives "2h 5m 3.4s".
    ''' </summary>
    Public Shared Function TimeSpanToString(tSpan As TimeSpan) As String

        Dim fmt As New StringBuilder

        fmt.Append("{0:")
        If (tSpan.TotalHours > 1) Then fmt.Append("h\h\ ")
        If (tSpan.TotalMinutes > 1) Then fmt.Append("m\m\ ")
        fmt.Append("s\.f\s}")

        Return String.Format(fmt.ToString(), tSpan)

    End Function

#End Region

#Region " script support "

    ''' <summary>
    ''' Writes one JSON object. Entries with Nothing values are skipped entirely, and "first"
    ''' ensures commas go only between written entries. Keys are written as given. Strings are
    ''' escaped and quoted, integer types and Double/Decimal are written bare, Booleans in lower
    ''' case, Guids quoted, StringCollections as arrays, and DateTimes quoted in the pattern shown.
    ''' </summary>
    Public Shared Function ToJson(info As Dictionary(Of String, Object)) As String

        Dim data = New StringBuilder

        data.Append("{")
        Dim first As Boolean = True

        For Each kvp In info
            If (kvp.Value IsNot Nothing) Then
                If (Not (first)) Then
                    data.Append(",")
                Else
                    first = False
                End If
                data.AppendFormat("""{0}"":", kvp.Key)
                If (TypeOf (kvp.Value) Is String) Then
                    data.AppendFormat("""{0}""", ToSafeJavaScriptLiteral(CType(kvp.Value, String)))
                ElseIf (TypeOf (kvp.Value) Is Integer OrElse TypeOf (kvp.Value) Is Int16 OrElse TypeOf (kvp.Value) Is Byte OrElse TypeOf (kvp.Value) Is Int32 OrElse TypeOf (kvp.Value) Is Int64) Then
                    data.AppendFormat("{0}", kvp.Value)
                ElseIf (TypeOf (kvp.Value) Is Double OrElse TypeOf (kvp.Value) Is Decimal) Then
                    data.AppendFormat("{0}", kvp.Value)
                ElseIf (TypeOf (kvp.Value) Is Boolean) Then
                    data.AppendFormat("{0}", CType(kvp.Value, Boolean).ToString.ToLower)
                ElseIf (TypeOf (kvp.Value) Is Guid) Then
                    data.AppendFormat("""{0}""", kvp.Value)     ' Quote the result so it is converted to a string
                ElseIf (TypeOf (kvp.Value) Is StringCollection) Then
                    data.Append("[")
                    Dim sc As StringCollection = CType(kvp.Value, StringCollection)
                    Dim x As Integer = 0
                    For Each s As String In sc
                        If (x > 0) Then data.Append(",")
                        data.AppendFormat("""{0}""", ToSafeJavaScriptLiteral(s))
                        x += 1
                    Next
                    data.Append("]")
                ElseIf (TypeOf (kvp.Value) Is DateTime) Then
                    data.AppendFormat("""{0}""", CType(kvp.Value, DateTime).ToString("yyyy-MM-ddTHH:mm:ss.fffZ"))
                Else
                    ' Any other type is quoted via its string form, and an extra "<key>-type"
                    ' member names its type: a Single 1.5 under "size" gives
                    ' "size":"1.5","size-type":"System.Single".
                    data.AppendFormat("""{0}"",""{1}-type"":""{2}""", kvp.Value, kvp.Key, kvp.Value.GetType().ToString)
                End If
            End If
        Next

        data.Append("}")

        Return data.ToString()

    End Function

    Public Shared Function ToSafeJavaScriptLiteral(messageText As String) As String
        Return (ToSafeJavaScriptLiteral(messageText, """"))
    End Function

    ''' <summary>
    ''' Backslashes are doubled first so the escapes added afterwards are not doubled again. Only
    ''' the chosen quote is escaped: "'" escapes single quotes, and any other value escapes double
    ''' quotes. CR-LF, CR and LF each become "\n", with CR-LF first so a pair yields one "\n".
    ''' Nothing gives "".
    ''' </summary>
    Public Shared Function ToSafeJavaScriptLiteral(messageText As String, enclosedBy As String) As String
        If messageText Is Nothing Then Return String.Empty

        Dim enclosures As String() = {""""}
        If (Not String.IsNullOrEmpty(enclosedBy) AndAlso enclosedBy = "'") Then enclosures = {enclosedBy}

        Dim slash As String
        messageText = messageText.Replace("\", "\\")
        For Each c As String In enclosures
            slash = "\" & c
            If (messageText.IndexOf(c) >= 0) Then
                messageText = messageText.Replace(c, slash)
            End If
        Next

        slash = "\n"

        Dim newLineCharacters As String() = {ControlChars.CrLf, ControlChars.Cr, ControlChars.Lf}

        For Each c As String In newLineCharacters
            If (messageText.IndexOf(c) >= 0) Then messageText = messageText.Replace(c, slash)
        Next

        Return messageText

    End Function

#End Region

End Class
