Public Class FeelTool

    Public feel_base_path As String
    Public feel_level_saverequest As Boolean
    Public feel_level_savefile As String
    Public platform_level_saverequest As Boolean
    Public platform_level_savefile As String
    Public emu_level_saverequest As Boolean
    Public emu_level_savefile As String
    Public platform_selected As TabPage

    ''' <summary>
    ''' Returns True when an existing line was rewritten and False when the key had to be appended.
    ''' Any exception in the search or rewrite also leads to the append.
    ''' </summary>
    Public Function cambia_valore(ByVal chiave As String, ByVal valore As String, ByVal txtINI As TextBox)

        Try

            Dim riga As String = leggi_riga(txtINI, True)

            ' Empty lines and lines whose own key (the first word, after a leading "#") is
            ' another one are skipped, so a longer key or a value holding the key is left alone.
            While riga.Length = 0 OrElse chiave_riga(riga) <> chiave

                Dim posizione_precedente As Integer = posizione_leggiriga
                riga = leggi_riga(txtINI)
                ' leggi_riga leaves the cursor unchanged at the end of the text and moves it past the
                ' end after a last line without CRLF, so either means the last line was read.
                If (posizione_leggiriga = posizione_precedente OrElse posizione_leggiriga > txtINI.Text.Length) AndAlso chiave_riga(riga) <> chiave Then
                    Throw New KeyNotFoundException(chiave)
                End If

            End While

            If riga(0) = "#" Then
                riga = riga.Substring(1)
                ' Adds a space after the first word to make up for the removed "#". The length
                ' stays equal to the text span, so the offset used below stays valid.
                riga = riga.Substring(0, riga.IndexOf(" ") + 1) & riga.Substring(riga.IndexOf(" "))
            End If

            Dim cambia As String
            Dim dati() As String
            dati = riga.Split("#")

            If Not dati Is Nothing Then
                If dati.Length = 2 Then
                    ' Pads the key to column 40. For example, a 10-character key is followed by 30
                    ' spaces.
                    cambia = chiave & Space(40 - chiave.Length) & valore & " #" & dati(1)
                Else
                    cambia = chiave & Space(40 - chiave.Length) & valore
                End If

                ' The cursor sits past the line's CRLF (two past a last line without one), so the
                ' line starts at cursor - 2 - length.
                ' For "ab" followed by CRLF at the start of the text, 4 - 2 - 2 = 0.
                txtINI.Text = txtINI.Text.Remove(posizione_leggiriga - 2 - riga.Length, riga.Length)

                txtINI.Text = txtINI.Text.Insert(posizione_leggiriga - 2 - riga.Length, cambia)
            End If
            Return True

        Catch ex As Exception
            If Not txtINI.Text.EndsWith(vbCrLf) Then
                txtINI.AppendText(vbCrLf)
            End If
            txtINI.AppendText(chiave & Space(40 - chiave.Length) & valore & vbCrLf)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The key of an INI line: its first word, after a leading "#" when the key is commented out.
    ''' </summary>
    Private Function chiave_riga(ByVal riga As String) As String
        Return riga.TrimStart("#"c).Split(" "c)(0)
    End Function

    ''' <summary>
    ''' Returns the value of chiave in txtINI: the text after the key up to a "#" comment. A missing
    ''' or commented-out key reads as "".
    ''' </summary>
    Public Function leggi_valore(ByVal chiave As String, ByVal txtINI As TextBox) As String
        For Each riga As String In txtINI.Text.Split(New String() {vbCrLf}, StringSplitOptions.None)
            If Not riga.StartsWith("#") AndAlso chiave_riga(riga) = chiave Then
                Return riga.Split("#"c)(0).Substring(chiave.Length).Trim()
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Shows in each imp_ control of contenitore the value of its key in txtINI: a CheckBox is
    ''' checked for "1", smartasd_mode selects the numbered choice, a drop-down list selects the
    ''' item, any other control shows the text.
    ''' </summary>
    Public Sub leggi_controlli(ByVal contenitore As Control, ByVal txtINI As TextBox)
        For Each controllo As Control In contenitore.Controls
            If controllo.Name.StartsWith("imp_") Then
                Dim chiave As String = controllo.Name.Remove(0, 4)
                Dim valore As String = leggi_valore(chiave, txtINI)
                If TypeOf controllo Is CheckBox Then
                    CType(controllo, CheckBox).Checked = (valore = "1")
                ElseIf chiave = "smartasd_mode" Then
                    Dim lista As ComboBox = controllo
                    lista.SelectedIndex = If(IsNumeric(valore) AndAlso CInt(valore) < lista.Items.Count, CInt(valore), -1)
                ElseIf TypeOf controllo Is ComboBox AndAlso CType(controllo, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
                    CType(controllo, ComboBox).SelectedItem = valore
                Else
                    controllo.Text = valore
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shared read cursor. Only leggi_riga with nuovalettura resets it to 0.
    ''' </summary>
    Private posizione_leggiriga As Integer

    ''' <summary>
    ''' Reads from the cursor up to the next CR and moves the cursor past the assumed CRLF, also
    ''' after a last line without one. At the end of the text the cursor stays unchanged.
    ''' </summary>
    Private Function leggi_riga(ByVal txtINI As TextBox, Optional ByVal nuovalettura As Boolean = False) As String

        Dim i As Integer

        If nuovalettura Then
            posizione_leggiriga = 0
        End If

        i = 0

        leggi_riga = ""

        While txtINI.Text.Length() > posizione_leggiriga + i

            If txtINI.Text(posizione_leggiriga + i) = vbCr Then
                Exit While
            Else
                leggi_riga += txtINI.Text(posizione_leggiriga + i)
            End If

            i += 1
        End While


        If txtINI.Text.Length <> posizione_leggiriga Then
            posizione_leggiriga += i + 2
        End If

    End Function


    ''' <summary>
    ''' Left-pads one character to two, so "7" becomes "07". Other lengths are returned unchanged.
    ''' </summary>
    Public Function ff(ByVal dato As String) As String
        If dato.Length = 1 Then
            ff = "0" & dato
        Else
            ff = dato
        End If

    End Function


End Class
