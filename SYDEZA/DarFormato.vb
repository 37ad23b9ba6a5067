''' <summary>
''' Turns styled text typed or pasted into the rtxt_CON_FORMATO box into plain text with bracketed
''' tags such as [Bold type], [Italic type], [Roman type] and [line break], and shows the result in
''' rtxt_CON_FORMATO_INFORM. Every change to the source box, and every style button or menu item,
''' runs one conversion. It writes the box as RTF to formato.rtf, reads that file back as plain text
''' into rtxt_TEMPORAL so the markup itself becomes text, and then strips or rewrites control words
''' with a long chain of replacements whose order matters. The remaining handlers clear, paste, copy
''' the result to the clipboard and close the form.
''' </summary>
Public Class DarFormato

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds the whole output from scratch on each call, so the result never depends on what the
    ''' output box held before. The style handlers call it directly with their own sender and
    ''' arguments, which it ignores.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxt_CON_FORMATO.TextChanged
        ' Mono's RichTextBox drops all bold and italic when given a font, even an equal one.
        If Not rtxt_CON_FORMATO.Font.Equals(New Font("Microsoft Sans Serif", 12, FontStyle.Regular)) Then rtxt_CON_FORMATO.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        ' The file name is relative, so it lands in the current working directory and is
        ' overwritten on every keystroke; the next line reads the same file back.
        rtxt_CON_FORMATO.SaveFile("formato.rtf", RichTextBoxStreamType.RichText)
        ' Loading RTF as PlainText keeps the control words as literal characters, which is what
        ' lets the string replacements below work on them.
        rtxt_TEMPORAL.LoadFile("formato.rtf", RichTextBoxStreamType.PlainText)
        rtxt_CON_FORMATO_INFORM.Text = rtxt_TEMPORAL.Text
        ' "\pard" has to go before any "\par" handling, or it would later turn into "[line
        ' break]d".
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\pard", "")
        ' This drops the paragraph mark and closing brace that end the document, so the last
        ' paragraph gets no trailing [line break].
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\par" & vbLf & "}", "")
        ' After this only LF ends a line, which the later match on "\par} " followed by vbLf and
        ' the trailing-brace check rely on.
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, vbCr, "")
        Dim numero1 As Integer
        Dim numero2 As Integer
        Dim numero3 As Integer
        Dim cadena_BUSCAR1 As String
        Dim cadena_BUSCAR2 As String
        Dim cadena_BUSCAR0 As String

        cadena_BUSCAR1 = "\b\f0\fs"
        cadena_BUSCAR2 = "\i\f0\fs"
        cadena_BUSCAR0 = "\f0\fs"
        ' InStr is 1-based and gives 0 when there is no match. All three searches run on the full
        ' markup, before the header is cut off, so a match anywhere in the document counts.
        numero1 = InStr(rtxt_CON_FORMATO_INFORM.Text, cadena_BUSCAR1)
        numero2 = InStr(rtxt_CON_FORMATO_INFORM.Text, cadena_BUSCAR2)
        numero3 = InStr(rtxt_CON_FORMATO_INFORM.Text, cadena_BUSCAR0)


        ' This skips the header up to and including the first "\f0\fs" and its two-digit size
        ' ("\f0\fs24" is 8 characters), with the space after it if there is one. A "\b" or "\i"
        ' written right after the size is left to the replacements below. For example, a match at
        ' position 120 keeps the text from position 128 or 129. If nothing is found, numero3 is 0
        ' and only the first 7 or 8 characters are dropped.
        rtxt_CON_FORMATO_INFORM.Text = Mid(rtxt_CON_FORMATO_INFORM.Text, numero3 + If(Mid(rtxt_CON_FORMATO_INFORM.Text, numero3 + 8, 1) = " ", 9, 8))
        ' A text that ends with no "\par" is closed by a bare "}", which is dropped; an escaped "\}"
        ' is the author's own.
        If rtxt_CON_FORMATO_INFORM.Text.EndsWith("}") And Not rtxt_CON_FORMATO_INFORM.Text.EndsWith("\}") Then
            rtxt_CON_FORMATO_INFORM.Text = Microsoft.VisualBasic.Left(rtxt_CON_FORMATO_INFORM.Text, Len(rtxt_CON_FORMATO_INFORM.Text) - 1)
        End If

        ' A "\b" written just before the first "\f0\fs" is lost with the header, so the tag is put
        ' back at the front. Because the search covered the whole markup, a later bold run in that
        ' form also adds this leading tag.
        If numero1 <> 0 Then
            rtxt_CON_FORMATO_INFORM.Text = "[Bold type]" & rtxt_CON_FORMATO_INFORM.Text
        End If

        ' Italic is prepended after bold, so when both are found the text starts with "[Italic
        ' type][Bold type]".
        If numero2 <> 0 Then
            rtxt_CON_FORMATO_INFORM.Text = "[Italic type]" & rtxt_CON_FORMATO_INFORM.Text
        End If

        ' Font-table switches are removed so that only style changes turn into tags.
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f1", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f2", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f3", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f4", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f5", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f6", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f7", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f8", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f9", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\f10", "")


        ' Sizes are in half points, so "\fs24" is 12 pt. The forms with their delimiting space go
        ' first; if the bare forms below ran first, "\fs24 Hola" would keep the space and become "
        ' Hola".
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs14 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs15 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs16 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs17 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs18 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs20 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs22 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs24 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs26 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs28 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs30 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs32 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs34 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs36 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs38 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs40 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs42 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs44 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs45 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs46 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs48 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs50 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs52 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs54 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs56 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs58 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs60 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs62 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs64 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs66 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs68 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs70 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs72 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs74 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs76 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs78 ", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs80 ", "")


        ' These catch a size directly followed by another control word, such as "\fs24\b". A size
        ' missing from both lists, for example "\fs19" or "\fs82", stays in the output as it is.
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs14", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs15", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs16", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs17", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs18", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs20", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs22", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs24", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs26", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs28", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs30", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs32", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs34", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs36", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs38", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs40", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs42", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs44", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs45", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs46", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs48", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs50", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs52", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs54", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs56", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs58", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs60", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs62", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs64", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs66", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs68", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs70", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs72", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs74", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs76", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs78", "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\fs80", "")

        ' RTF writes these characters as a backslash, an apostrophe and two hex digits. Only the
        ' escapes listed here become characters; any other escape passes through unchanged.
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'e1", "á")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'e9", "é")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'ed", "í")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'f3", "ó")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'fa", "ú")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'c1", "Á")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'c9", "É")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'cd", "Í")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'d3", "Ó")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'da", "Ú")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'f1", "ñ")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'d1", "Ñ")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'b7", "·")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'80", "€")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'bf", "¿")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'a1", "¡")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'b4", "´")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\'a8", "¨")

        ' Longer forms go first. "\b\i0 " becomes a single "[Bold type]"; handled piece by piece,
        ' it would give "[Roman type]" for the "\i0" and a separate bold tag for the "\b".
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b\i0 ", "[Bold type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b\i0", "[Bold type]")
        ' This has to run before the bare "\i" below, or "\i0" would become "[Italic type]0".
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i0 ", "[Roman type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i0", "[Roman type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i\b0 ", "[Italic type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i\b0", "[Italic type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i ", "[Italic type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\i", "[Italic type]")
        ' The same rule applies to bold: "\b0 " must become "[Roman type]" before the bare "\b"
        ' runs, otherwise it would read "[Bold type]0 ".
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b0 ", "[Roman type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b0", "[Roman type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b ", "[Bold type]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\b", "[Bold type]")
        ' This removes that exact sequence before the remaining paragraph marks become tags. The
        ' spaced "\par " goes before the bare one so the delimiter space is not left in the
        ' output.
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\par} " & vbLf, "")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\par ", "[line break]")
        rtxt_CON_FORMATO_INFORM.Text = Replace(rtxt_CON_FORMATO_INFORM.Text, "\par", "[line break]")

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Each style button replaces the whole selection font, so bold and italic cannot be
        ' combined. The family used here differs from the one set in the TextChanged handler.
        ' Setting the selection font raises no TextChanged, so the conversion is run here.
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Bold)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Same as the bold button, but it sets an italic selection font.
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Italic)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' It sets a regular font on the selection, which the conversion reports as a "\b0" or
        ' "\i0" and turns into "[Roman type]".
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Regular)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    Private Sub NegritaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegritaToolStripMenuItem.Click
        ' This menu item matches the bold toolbar button. The italic and normal menu items below
        ' match their toolbar buttons too.
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Bold)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    Private Sub ItálicaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItálicaToolStripMenuItem.Click
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Italic)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        rtxt_CON_FORMATO.SelectionFont = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Regular)
        RichTextBox1_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Every assignment to the output box raises this event, including each step of the conversion,
    ''' so the test runs after every replacement. The box is cleared only when its whole text equals
    ''' this exact string; a text that merely contains it is kept. Clearing raises the event once
    ''' more, with an empty text that does not match.
    ''' </summary>
    Private Sub rtxt_CON_FORMATO_INFORM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxt_CON_FORMATO_INFORM.TextChanged
        If rtxt_CON_FORMATO_INFORM.Text = "\viewkind4\uc1[line break]d\f0\fs24" Then
            rtxt_CON_FORMATO_INFORM.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Emptying the source box raises its TextChanged event, so the conversion runs again on an
    ''' empty document.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        rtxt_CON_FORMATO.Text = ""
    End Sub

    ''' <summary>
    ''' Clipboard.SetText rejects an empty string, hence the check. The plain Text is copied, not
    ''' the RTF markup, and SelectAll only highlights the box.
    ''' </summary>
    Private Sub SeleccionYCopiarTextoFormatoRTFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionYCopiarTextoFormatoRTFToolStripMenuItem.Click
        rtxt_CON_FORMATO.SelectAll()
        If rtxt_CON_FORMATO.Text <> "" Then
            Clipboard.SetText(rtxt_CON_FORMATO.Text)
        End If

    End Sub

    Private Sub CerrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CerrarToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as the toolbar clear button, and it likewise runs the conversion again.
    ''' </summary>
    Private Sub BorrarTextoConFormatoRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarTextoConFormatoRTF.Click
        rtxt_CON_FORMATO.Text = ""
    End Sub


    ''' <summary>
    ''' Only the output is cleared. The source box keeps its text, and its next change rebuilds the
    ''' output in full.
    ''' </summary>
    Private Sub BorrarTextoFormatoINFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarTextoFormatoINFORMToolStripMenuItem.Click
        rtxt_CON_FORMATO_INFORM.Text = ""
    End Sub

    Private Sub ToolStripButtonCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCerrar.Click
        Me.Close()
    End Sub

    Private Sub SeleccionarYCopiarTextoFormatoINFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContextMenuStripConFormato_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripConFormato.Opening

    End Sub

    Private Sub ContextMenuStripConFormatoInform_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripConFormatoInform.Opening

    End Sub

    ''' <summary>
    ''' The form closes whether or not anything was copied; an empty result leaves the clipboard
    ''' untouched.
    ''' </summary>
    Private Sub SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarCopiarYCerrarTextoFormatoINFORMToolStripMenuItem.Click, ToolStripButtonSeleccionarCopiarYCerrarFormatoInform.Click
        ' Copies the whole text, less the line end the conversion may leave at its end.
        Dim Texto As String = rtxt_CON_FORMATO_INFORM.Text
        If Texto.EndsWith(vbLf) Then
            Texto = Microsoft.VisualBasic.Left(Texto, Len(Texto) - 1)
        End If
        If Texto <> "" Then
            Clipboard.SetText(Texto)
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' This behaves the same as the menu item that selects and copies the source text.
    ''' </summary>
    Private Sub ToolStripSeleccionYCopiaFormatoRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSeleccionYCopiaFormatoRTF.Click
        rtxt_CON_FORMATO.SelectAll()
        If rtxt_CON_FORMATO.Text <> "" Then
            Clipboard.SetText(rtxt_CON_FORMATO.Text)
        End If
    End Sub

    ''' <summary>
    ''' Clipboard.GetText returns plain text, so any styling on the clipboard is lost. The whole
    ''' content is replaced, and the assignment raises TextChanged, which runs the conversion.
    ''' </summary>
    Private Sub ToolStripButtonPegarEnTextoConFormatoRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPegarEnTextoConFormatoRTF.Click
        rtxt_CON_FORMATO.Text = Clipboard.GetText()
    End Sub

    Private Sub PegarEnTextoFormatoRTFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarEnTextoFormatoRTFToolStripMenuItem.Click
        ' This menu item pastes the same way as the toolbar paste button.
        rtxt_CON_FORMATO.Text = Clipboard.GetText()

    End Sub
End Class
