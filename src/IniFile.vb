' Reads and writes key=value settings in INI-style text files by loading every line into an array,
' scanning it, and, for writes, saving the whole array back. A section starts at a line whose
' trimmed text begins with "[" and runs until the next such line. Keys and section names are
' compared using the trimmed text before the first "=" and the text inside the brackets. The
' public methods share no state, and the Italian-named methods simply forward to INIRead and
' INIWrite. Every public method catches all exceptions, so a missing file or a malformed header
' yields the default, the keys found so far, or no write.
Imports System.IO

Public Class IniFile

#Region "metodi statici"

    ''' <summary>
    ''' funzione per leggere da file INI
    ''' </summary>
    ''' <param name="INIPath">file INI</param>
    Public Shared Function INIRead(ByVal INIPath As String, ByVal SectionName As String) As String()

        ' Starts empty, so a missing section or any exception returns a zero-length array rather
        ' than Nothing.
        Dim lst() As String = {}
        Try
            Dim content() As String = File.ReadAllLines(INIPath)

            Dim index As Integer
            Dim sectionfound As Boolean = False
            ' Exit For leaves index on the matching header; if no header matches, index ends at
            ' content.Length and the next loop never runs.
            For index = 0 To content.Length - 1
                Dim line As String = content(index).Trim

                If line.StartsWith("[") Then
                    Dim readsection As String = getSezione(line)
                    If readsection = SectionName Then
                        sectionfound = True
                        Exit For
                    End If
                End If

            Next index

            ' Collects keys from the line after the header up to the next header or end of file,
            ' skipping lines without "=", such as blanks; a repeated key is listed once per
            ' occurrence. Example: "[A]", "x=1", "", "y = 2", "[B]" gives {"x", "y"}.
            For index = index + 1 To content.Length - 1 Step 1
                If sectionfound Then
                    Dim line As String = content(index).Trim
                    If line.StartsWith("[") Then
                        Return lst

                    ElseIf line.IndexOf("=") <> -1 Then
                        Dim key As String = getKey(line)
                        ' ReDim takes the new upper bound, so this grows the array by exactly one
                        ' element.
                        ReDim Preserve lst(lst.Length)
                        lst(lst.Length - 1) = key
                    End If
                End If
            Next

            Return lst
        Catch ex As Exception
            Return lst
        End Try

    End Function

    Public Shared Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal DefaultValue As String) As String

        Try
            Dim content() As String = File.ReadAllLines(INIPath)

            Dim index As Integer
            Dim sectionfound As Boolean = False
            ' Single pass: the matching header turns the search on, and the next header with a
            ' different name ends it, so only the first matching key in the section counts. A
            ' later header with the same name keeps the section open.
            For index = 0 To content.Length - 1
                Dim line As String = content(index).Trim

                If line.StartsWith("[") Then
                    Dim readsection As String = getSezione(line)
                    If readsection = SectionName Then
                        sectionfound = True
                    ElseIf sectionfound Then
                        Exit For
                    End If
                ElseIf sectionfound AndAlso line.IndexOf("=") <> -1 Then
                    Dim readkey As String = getKey(line)
                    If readkey = KeyName Then
                        ' getValue keeps everything after the first "=", so "k = a=b" returns
                        ' "a=b".
                        Return getValue(line)
                    End If
                End If
            Next index

            Return DefaultValue
        Catch ex As Exception
            Return DefaultValue
        End Try

    End Function

    Public Shared Sub INIWrite(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String)

        Try
            ' A new file gets only the header and the key line.
            If Not File.Exists(INIPath) Then
                Dim arr1(1) As String
                arr1(0) = "[" & SectionName & "]"
                arr1(1) = KeyName & "=" & TheValue
                File.WriteAllLines(INIPath, arr1)
                Exit Sub
            End If

            Dim content() As String = File.ReadAllLines(INIPath)

            Dim index As Integer
            Dim sectionfound As Boolean = False
            For index = 0 To content.Length - 1
                Dim line As String = content(index).Trim

                If line.StartsWith("[") Then
                    Dim readsection As String = getSezione(line)
                    If readsection = SectionName Then
                        sectionfound = True
                        Exit For
                    End If
                End If
            Next index
            If sectionfound Then
                For index = index + 1 To content.Length - 1 Step 1
                    Dim line As String = content(index).Trim
                    ' Reaching the next header means the key is absent from this section.
                    If line.StartsWith("[") Then
                        'la chiave non esiste e deve essere inserita prima della sezione successiva che abbiamo trovato
                        ReDim Preserve content(content.Length)

                        ' Shifts each line from index onward down one slot, freeing content(index)
                        ' for the new key. Example: {"[A]","x=1","[B]"} writing y=2 into A gives
                        ' index 2; the array grows to 4, "[B]" moves to slot 3, and slot 2 becomes
                        ' "y=2".
                        For i = content.Length - 1 To index + 1 Step -1
                            content(i) = content(i - 1)
                        Next

                        content(index) = KeyName & "=" & TheValue
                        File.WriteAllLines(INIPath, content)
                        Exit Sub
                    ElseIf line.IndexOf("=") <> -1 Then
                        Dim key As String = getKey(line)
                        If key = KeyName Then
                            ' Rewrites the whole line, so the original spacing around "=" is lost;
                            ' only the first matching key is updated.
                            content(index) = KeyName & "=" & TheValue
                            File.WriteAllLines(INIPath, content)
                            Exit Sub
                        End If
                    End If
                Next
            End If

            ' Here the section either runs to end of file without the key or does not exist, so
            ' the key line, or a new header plus key line, is appended.
            If sectionfound Then
                ReDim Preserve content(content.Length)
                content(content.Length - 1) = KeyName & "=" & TheValue
            Else
                ReDim Preserve content(content.Length + 1)
                content(content.Length - 2) = "[" & SectionName & "]"
                content(content.Length - 1) = KeyName & "=" & TheValue

            End If

            File.WriteAllLines(INIPath, content)
        Catch ex As Exception
        End Try

    End Sub

    Private Shared Function getSezione(ByVal s As String) As String
        Dim indexs As Integer = s.IndexOf("[")
        Dim indexe As Integer = s.IndexOf("]")

        ' Returns the untrimmed text between the first "[" and the first "]", so "[ A ]" gives " A
        ' ". A header lacking "]" gives a negative length, and Substring throws, which the
        ' callers' Catch blocks absorb.
        Return s.Substring(indexs + 1, indexe - indexs - 1)
    End Function

    Private Shared Function getKey(ByVal s As String) As String
        Dim index As Integer = s.IndexOf("=")
        ' Callers pass only lines containing "=", so index is never negative here.
        Return s.Substring(0, index).Trim
    End Function

    Private Shared Function getValue(ByVal s As String) As String
        Dim index As Integer = s.IndexOf("=")
        Return s.Substring(index + 1).Trim
    End Function

    ''' <summary>
    ''' 
    ''' Scrive VALORE alla CHIAVE di INI
    ''' 
    ''' </summary>
    ''' <param name="pstrFile">percorso del file INI</param>
    ''' <param name="pstrSezione">sezione all'interno del quale leggere</param>
    ''' <param name="pstrChiave">chiave da cercare all'interno della sezione</param>
    ''' <param name="pstrValore">valore da scrivere sulla chiave di INI</param>
    Public Shared Sub INI_SCRIVI(ByVal pstrFile As String, ByVal pstrSezione As String, ByVal pstrChiave As String, ByVal pstrValore As String)
        INIWrite(pstrFile, pstrSezione, pstrChiave, pstrValore)
    End Sub

    ''' <summary>
    ''' 
    ''' Ottiene ritorno VALORE della CHIAVE di INI a cui viene immesso DEFAULT
    ''' 
    ''' </summary>
    ''' <param name="pstrFile">percorso del file INI</param>
    ''' <param name="pstrSezione">sezione all'interno del quale leggere</param>
    ''' <param name="pstrChiave">chiave da cercare all'interno della sezione</param>
    ''' <param name="pstrDefault">DEFAULT in caso di INI che non risponda e ritorna come  risultato del metodo</param>
    Public Shared Function INI_LEGGI(ByVal pstrFile As String, ByVal pstrSezione As String, ByVal pstrChiave As String, ByVal pstrDefault As String) As String
        Return INIRead(pstrFile, pstrSezione, pstrChiave, pstrDefault)
    End Function

    ''' <summary>
    ''' 
    ''' Estrapola le chiavi di una sezione
    ''' 
    ''' </summary>
    ''' <param name="pstrFile">percorso del file INI</param>
    ''' <param name="pstrSezione">sezione all'interno della quale leggere</param>
    ''' <returns>un array di chiavi del INI</returns>
    Public Shared Function INI_LEGGI(ByVal pstrFile As String, ByVal pstrSezione As String) As String()
        Return INIRead(pstrFile, pstrSezione)
    End Function

#End Region

End Class
