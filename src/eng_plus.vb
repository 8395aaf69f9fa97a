''' <summary>
''' Builds a decorated nickname from a typed name, a chosen symbol element, a random frame, colour
''' tags and style tags. genera_Click draws one of 25 frame templates and writes the framed name
''' into casuale. plus_MouseMove, which also runs on every mouse move over the form, wraps the name
''' in the chosen element marks. It also wraps casuale's text in colour, background and style tags
''' and writes the result to nickfinale. The four colour handlers only store tag text in fields, so
''' new tags reach the output at the next plus_MouseMove run; all state lives in the class fields.
''' </summary>
Public Class eng_plus
    ''' <summary>
    ''' casuale.Text wrapped in the text-colour tags, rebuilt on every plus_MouseMove run as the
    ''' inner layer of the output.
    ''' </summary>
    Dim primopass As String
    ''' <summary>
    ''' primopass wrapped in the background tags; this is the value the style tags are put around.
    ''' </summary>
    Dim secondopass As String
    ''' <summary>
    ''' The name with the chosen element marks on both sides, written by plus_MouseMove and read by
    ''' genera_Click; it stays Nothing until an element in the list has matched.
    ''' </summary>
    Dim aggiungielemento As String
    ''' <summary>
    ''' Opening text-colour tag set by coloredeltestoda; like the next three fields it starts as
    ''' Nothing, which adds nothing when concatenated, so a colour never chosen leaves no tag in the
    ''' output.
    ''' </summary>
    Dim primocolore As String
    ''' <summary>
    ''' Closing text-colour tag set by coloredeltestoa.
    ''' </summary>
    Dim secondocolore As String
    ''' <summary>
    ''' Opening background tag set by sfondoda; it is the outermost colour tag in the output.
    ''' </summary>
    Dim terzocolore As String
    ''' <summary>
    ''' Closing background tag set by sfondoa.
    ''' </summary>
    Dim quartocolore As String
    ''' <summary>
    ''' Final styled string shown in nickfinale; it keeps its last value when the style selection
    ''' matches none of the listed entries.
    ''' </summary>
    Dim nickultimato As String

    ''' <summary>
    ''' Closing this form also closes iniziale, so ending the session here shuts that form too.
    ''' </summary>
    Private Sub eng_plus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        iniziale.Close()
    End Sub

    Private Sub back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back.Click
        ' Hiding rather than closing keeps this instance and its field values for when it is shown
        ' again, and does not raise FormClosed, so iniziale stays open.
        Me.Hide()
        scelta_eng.Show()

    End Sub

    ''' <summary>
    ''' Puts the framed name in casuale, then replaces it with a prompt if input is missing.
    ''' Example: name Ann, element Star and a draw of 23 give '°l||l° (*) Ann (*) °l||l°'.
    ''' </summary>
    Private Sub genera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genera.Click
        Dim select_gene As Integer
        Dim max, min, i As Integer
        ' Randomize seeds Rnd from the system timer, so the draws differ between runs.
        Randomize()
        min = 1
        max = 25

        ' Int(25 * Rnd() + 1) gives 1 to 25 inclusive. Only the draw from the last pass is kept.
        For i = 1 To 25
            select_gene = (Int((max - min + 1) * Rnd() + min))
        Next i

        ' Rebuilds aggiungielemento from the current name and element before it is framed.
        plus_MouseMove(Nothing, Nothing)

        ' select_gene is always between 1 and 25, so exactly one of the 25 tests below sets
        ' casuale; the chain has no Else, and the input checks after it can still overwrite that
        ' text.
        If select_gene = 1 Then
            casuale.Text = "(¯`·._)(¯`·._)(¯`·._) " + aggiungielemento + " (¯`·._)(¯`·._)(¯`·._)"
        End If

        If select_gene = 2 Then
            casuale.Text = "(¯`·._.·[(¯`·._) " + aggiungielemento + " (¯`·._)]·._.·´¯)"
        End If

        If select_gene = 3 Then
            casuale.Text = "––––•(-•—(•·÷[ " + aggiungielemento + " ]÷·•)—•-)•––––"
        End If

        If select_gene = 4 Then
            casuale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸¸.´)(`·[ " + aggiungielemento + " ]·´)(` .¸°º¤ø,¸¸,ø¤º°`°º¤ø°"
        End If

        If select_gene = 5 Then
            casuale.Text = "°l||l°··¤(`×[¤]»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»[¤]×´)¤··°l||l°"
        End If

        If select_gene = 6 Then
            casuale.Text = "°l||l°··¤(`×[¤]×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)¤··°l||l°"
        End If

        If select_gene = 7 Then
            casuale.Text = "°l||l°··¤(`×[¤]._|.<(+_+)>.|_.×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)._|.<(+_+)>.|_.¤··°l||l°"
        End If

        If select_gene = 8 Then
            casuale.Text = "·´´¯`··._.·`·.¸¸.·´´¯`·( " + aggiungielemento + " )·´´¯`··._.·`·.¸¸.·´´¯`·"
        End If

        If select_gene = 9 Then
            casuale.Text = "-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-"
        End If

        If select_gene = 10 Then
            casuale.Text = "-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-"
        End If

        If select_gene = 11 Then
            casuale.Text = "•·.·´¯`·.·-=|©|=-•.·´¯`·-> " + aggiungielemento + " <-·´¯`·.•-=|©|=-·.·´¯`·.·•"
        End If

        If select_gene = 12 Then
            casuale.Text = "—(••·.·´¯`·.·-=|©|=-•.·´¯`·->·÷[( " + aggiungielemento + " )]÷·<-·´¯`·.•-=|©|=-·.·´¯`·.·••)—"
        End If

        If select_gene = 13 Then
            casuale.Text = "¸.´)(`·[-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-]·´)(` .¸"
        End If

        If select_gene = 14 Then
            casuale.Text = "Oº°‘¨-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-¨‘°ºO"
        End If

        If select_gene = 15 Then
            casuale.Text = "×º°°º×Oº°‘ " + aggiungielemento + " ‘°ºO×º°°º×"
        End If

        If select_gene = 16 Then
            casuale.Text = "×º°°º×Oº°‘ " + aggiungielemento + " ‘°ºO×º°°º×"
        End If

        If select_gene = 17 Then
            casuale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸·!¦[·»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»·]¦!·°º¤ø,¸¸,ø¤º°`°º¤ø,¸"
        End If

        If select_gene = 18 Then
            casuale.Text = "°o.O°o.O(¯`·._.·[(¯`·._.·[ " + aggiungielemento + " ]·._.·´¯)]·._.·´¯)O.o°O.o°"
        End If

        If select_gene = 19 Then
            casuale.Text = "•·.·´¯`·.·•- - --^[ " + aggiungielemento + " ]^-- - -•·.·´¯`·.·•"
        End If

        If select_gene = 20 Then
            casuale.Text = "¸.´)(`·[—¤÷(`[¤*•°¤*(¯`°(F)( " + aggiungielemento + " )(F)°´¯)*¤°•*¤]´)÷¤—]·´)(` .¸"
        End If

        If select_gene = 21 Then
            casuale.Text = "<º))))><.·´¯`·..·´¯`·->×º°°º× " + aggiungielemento + " ×º°°º×<-·´¯`·.¸.·´¯`·.¸><((((º>"
        End If

        If select_gene = 22 Then
            casuale.Text = ";)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)"
        End If
        If select_gene = 23 Then
            casuale.Text = "°l||l° " + aggiungielemento + " °l||l°"
        End If

        If select_gene = 24 Then
            casuale.Text = "._|.<(+_+)>.|_. " + aggiungielemento + " ._|.<(+_+)>.|_."
        End If

        If select_gene = 25 Then
            casuale.Text = "°l||l°;)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)°l||l°"
        End If

        ' The input checks run after the frame is set and in this order, so a missing name
        ' overrides a missing element: with both missing the user sees 'Enter a name!'.
        If elemento.SelectedItem = "" Then
            casuale.Text = "Select an element!"
        End If

        ' Catches the placeholder that plus_MouseMove writes into an empty name box, which the
        ' call above has just done when the box was empty.
        If nomebox.Text = "Enter a name" Then
            casuale.Text = "Enter a name!"
        End If

        If nomebox.Text = "" Then
            casuale.Text = "Enter a name!"
        End If

    End Sub


    ''' <summary>
    ''' Called directly by genera_Click with Nothing arguments, which are never read. It rebuilds
    ''' three values in order: the element-wrapped name, the colour-wrapped casuale text, and the
    ''' styled final text. Because genera_Click calls it before changing casuale, the new frame
    ''' reaches nickfinale only at the next mouse move.
    ''' </summary>
    Private Sub plus_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' An empty box compares equal to Nothing in Visual Basic string comparison, so it gets the
        ' placeholder text, which genera_Click then rejects.
        If nomebox.Text = Nothing Then
            nomebox.Text = "Enter a name"
        End If

        ' At most one element entry matches; with an unlisted selection or none, aggiungielemento
        ' keeps its previous value. Example: 'Heart' with the name Ann gives '(L) Ann (L)'.
        If elemento.SelectedItem = "No element" Then
            aggiungielemento = (nomebox.Text)
        End If

        If elemento.SelectedItem = "Half-moon" Then
            aggiungielemento = "(S) " + nomebox.Text + " (S)"
        End If

        If elemento.SelectedItem = "Star" Then
            aggiungielemento = "(*) " + nomebox.Text + " (*)"
        End If

        If elemento.SelectedItem = "Sun" Then
            aggiungielemento = "(#) " + nomebox.Text + " (#)"
        End If

        If elemento.SelectedItem = "Heart" Then
            aggiungielemento = "(L) " + nomebox.Text + " (L)"
        End If

        If elemento.SelectedItem = "Rose" Then
            aggiungielemento = "(F) " + nomebox.Text + " (F)"
        End If

        If elemento.SelectedItem = "Rainbow" Then
            aggiungielemento = "(R) " + nomebox.Text + " (R)"
        End If

        If elemento.SelectedItem = "Note" Then
            aggiungielemento = "(8) " + nomebox.Text + " (8)"
        End If

        If elemento.SelectedItem = "Letter" Then
            aggiungielemento = "(E) " + nomebox.Text + " (E)"
        End If

        If elemento.SelectedItem = "Cat" Then
            aggiungielemento = "(@) " + nomebox.Text + " (@)"
        End If

        If elemento.SelectedItem = "Dog" Then
            aggiungielemento = "(&) " + nomebox.Text + " (&)"
        End If

        If elemento.SelectedItem = "Cake" Then
            aggiungielemento = "(^) " + nomebox.Text + " (^)"
        End If

        If elemento.SelectedItem = "Vampire" Then
            aggiungielemento = "(:[) " + nomebox.Text + " (:[)"
        End If

        If elemento.SelectedItem = "Ball" Then
            aggiungielemento = "(so) " + nomebox.Text + " (so)"
        End If

        If elemento.SelectedItem = "Thunderbolt" Then
            aggiungielemento = "(li) " + nomebox.Text + " (li)"
        End If

        ' Colour layers nest with the background outermost. With Blue text and a Red background
        ' the result is '[a=4][c=12]' + casuale text + '[/c=12][/a=4]'. Unset tag fields are
        ' Nothing and add nothing.
        primopass = primocolore + casuale.Text + secondocolore
        secondopass = terzocolore + primopass + quartocolore

        ' Style tags go outside both colour layers. For example, Bold turns the value above into
        ' '[b][a=4][c=12]...[/c=12][/a=4][/b]'. An unmatched style leaves nickultimato as it was.
        If stiledeltesto.SelectedItem = "None" Then
            nickultimato = secondopass
        End If

        If stiledeltesto.SelectedItem = "Barred" Then
            nickultimato = "[s]" + secondopass + "[/s]"
        End If

        If stiledeltesto.SelectedItem = "Italics" Then
            nickultimato = "[i]" + secondopass + "[/i]"
        End If

        If stiledeltesto.SelectedItem = "Underline" Then
            nickultimato = "[u]" + secondopass + "[/u]"
        End If

        If stiledeltesto.SelectedItem = "Bold" Then
            nickultimato = "[b]" + secondopass + "[/b]"
        End If

        If stiledeltesto.SelectedItem = "Italics+Sbarrato" Then
            nickultimato = "[i][s]" + secondopass + "[/s][/i]"
        End If

        If stiledeltesto.SelectedItem = "Italics+Barred" Then
            nickultimato = "[i][s]" + secondopass + "[/s][/i]"
        End If

        If stiledeltesto.SelectedItem = "Italics+Bold" Then
            nickultimato = "[i][b]" + secondopass + "[/b][/i]"
        End If

        If stiledeltesto.SelectedItem = "Barred+Underline" Then
            nickultimato = "[s][u]" + secondopass + "[/u][/s]"
        End If

        If stiledeltesto.SelectedItem = "Barred+Bold" Then
            nickultimato = "[s][b]" + secondopass + "[/b][/s]"
        End If

        If stiledeltesto.SelectedItem = "Underline+Bold" Then
            nickultimato = "[u][b]" + secondopass + "[/b][/u]"
        End If

        If stiledeltesto.SelectedItem = "Italics+Barred+Underline" Then
            nickultimato = "[i][s][u]" + secondopass + "[/u][/s][/i]"
        End If

        If stiledeltesto.SelectedItem = "Barred+Italics+Bold" Then
            nickultimato = "[s][b][i]" + secondopass + "[/i][/b][/s]"
        End If

        If stiledeltesto.SelectedItem = "Underline+Bold+Italics" Then
            nickultimato = "[u][b][i]" + secondopass + "[/i][/b][/u]"
        End If

        If stiledeltesto.SelectedItem = "Italics+Barred+Underline+Bold" Then
            nickultimato = "[s][u][b][i]" + secondopass + "[/i][/b][/u][/s]"
        End If

        ' nickfinale always receives the current nickultimato, even when this run left it
        ' unchanged.
        nickfinale.Text = nickultimato

    End Sub


    ''' <summary>
    ''' Stores the opening text-colour tag for the chosen name and enables coloredeltestoa once a
    ''' listed colour is picked, so the closing list opens only after an opening colour is set. Each
    ''' colour name maps to a fixed code inside the tag. An unlisted selection changes nothing.
    ''' </summary>
    Private Sub coloredeltestoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coloredeltestoda.SelectedIndexChanged
        ' Each colour is tested twice, once to set the tag and once to enable the closing list;
        ' both tests use the same text, so they always agree.
        If coloredeltestoda.SelectedItem = "Blue" Then
            primocolore = "[c=12]"
        End If

        If coloredeltestoda.SelectedItem = "Blue" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Green" Then
            primocolore = "[c=9]"
        End If

        If coloredeltestoda.SelectedItem = "Green" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Red" Then
            primocolore = "[c=4]"
        End If

        If coloredeltestoda.SelectedItem = "Red" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Purple" Then
            primocolore = "[c=47]"
        End If

        If coloredeltestoda.SelectedItem = "Purple" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Orange" Then
            primocolore = "[c=7]"
        End If

        If coloredeltestoda.SelectedItem = "Orange" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Yellow" Then
            primocolore = "[c=8]"
        End If

        If coloredeltestoda.SelectedItem = "Yellow" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Aqua green" Then
            primocolore = "[c=31]"
        End If

        If coloredeltestoda.SelectedItem = "Aqua green" Then
            coloredeltestoa.Enabled = True
        End If

        If coloredeltestoda.SelectedItem = "Baby blue" Then
            primocolore = "[c=11]"
        End If

        If coloredeltestoda.SelectedItem = "Baby blue" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Gray" Then
            primocolore = "[c=15]"
        End If

        If coloredeltestoda.SelectedItem = "Gray" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "Black" Then
            primocolore = "[c=1]"
        End If

        If coloredeltestoda.SelectedItem = "Black" Then
            coloredeltestoa.Enabled = True
        End If


        If coloredeltestoda.SelectedItem = "White" Then
            primocolore = "[c=0]"
        End If

        If coloredeltestoda.SelectedItem = "White" Then
            coloredeltestoa.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Stores the closing text-colour tag, which repeats the chosen colour's code after a slash.
    ''' The two lists are independent, so different choices give mismatched codes: Blue then Red
    ''' gives '[c=12]...[/c=4]'.
    ''' </summary>
    Private Sub coloredeltestoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coloredeltestoa.SelectedIndexChanged
        If coloredeltestoa.SelectedItem = "Blue" Then
            secondocolore = "[/c=12]"
        End If


        If coloredeltestoa.SelectedItem = "Green" Then
            secondocolore = "[/c=9]"
        End If


        If coloredeltestoa.SelectedItem = "Red" Then
            secondocolore = "[/c=4]"
        End If

        If coloredeltestoa.SelectedItem = "Purple" Then
            secondocolore = "[/c=47]"
        End If

        If coloredeltestoa.SelectedItem = "Orange" Then
            secondocolore = "[/c=7]"
        End If

        If coloredeltestoa.SelectedItem = "Yellow" Then
            secondocolore = "[/c=8]"
        End If

        If coloredeltestoa.SelectedItem = "Aqua green" Then
            secondocolore = "[/c=31]"
        End If

        If coloredeltestoa.SelectedItem = "Baby blue" Then
            secondocolore = "[/c=11]"
        End If


        If coloredeltestoa.SelectedItem = "Gray" Then
            secondocolore = "[/c=15]"
        End If

        If coloredeltestoa.SelectedItem = "Black" Then
            secondocolore = "[/c=1]"
        End If

        If coloredeltestoa.SelectedItem = "White" Then
            secondocolore = "[/c=0]"
        End If

    End Sub


    ''' <summary>
    ''' Same pattern as coloredeltestoda, but for the background: it stores the opening background
    ''' tag in terzocolore and enables sfondoa once a listed colour is chosen.
    ''' </summary>
    Private Sub sfondoda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfondoda.SelectedIndexChanged
        If sfondoda.SelectedItem = "Blue" Then
            terzocolore = "[a=12]"
        End If

        If sfondoda.SelectedItem = "Blue" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Green" Then
            terzocolore = "[a=9]"
        End If

        If sfondoda.SelectedItem = "Green" Then
            sfondoa.Enabled = True

        End If

        If sfondoda.SelectedItem = "Red" Then
            terzocolore = "[a=4]"
        End If

        If sfondoda.SelectedItem = "Red" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Purple" Then
            terzocolore = "[a=47]"
        End If

        If sfondoda.SelectedItem = "Purple" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Orange" Then
            terzocolore = "[a=7]"
        End If

        If sfondoda.SelectedItem = "Orange" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Yellow" Then
            terzocolore = "[a=8]"
        End If

        If sfondoda.SelectedItem = "Yellow" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Aqua green" Then
            terzocolore = "[a=31]"
        End If

        If sfondoda.SelectedItem = "Aqua green" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Baby blue" Then
            terzocolore = "[a=11]"
        End If

        If sfondoda.SelectedItem = "Baby blue" Then
            sfondoa.Enabled = True
        End If


        If sfondoda.SelectedItem = "Gray" Then
            terzocolore = "[a=15]"
        End If

        If sfondoda.SelectedItem = "Gray" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "Black" Then
            terzocolore = "[a=1]"
        End If


        If sfondoda.SelectedItem = "Black" Then
            sfondoa.Enabled = True
        End If

        If sfondoda.SelectedItem = "White" Then
            terzocolore = "[a=0]"
        End If


        If sfondoda.SelectedItem = "White" Then
            sfondoa.Enabled = True
        End If


    End Sub


    ''' <summary>
    ''' Stores the closing background tag in quartocolore; an unlisted selection keeps the previous
    ''' tag, and the change shows in nickfinale at the next plus_MouseMove run.
    ''' </summary>
    Private Sub sfondoa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfondoa.SelectedIndexChanged
        If sfondoa.SelectedItem = "Blue" Then
            quartocolore = "[/a=12]"
        End If


        If sfondoa.SelectedItem = "Green" Then
            quartocolore = "[/a=9]"
        End If


        If sfondoa.SelectedItem = "Red" Then
            quartocolore = "[/a=4]"
        End If

        If sfondoa.SelectedItem = "Purple" Then
            quartocolore = "[/a=47]"
        End If

        If sfondoa.SelectedItem = "Orange" Then
            quartocolore = "[/a=7]"
        End If

        If sfondoa.SelectedItem = "Yellow" Then
            quartocolore = "[/a=8]"
        End If

        If sfondoa.SelectedItem = "Aqua green" Then
            quartocolore = "[/a=31]"
        End If

        If sfondoa.SelectedItem = "Baby blue" Then
            quartocolore = "[/a=11]"
        End If

        If sfondoa.SelectedItem = "Gray" Then
            quartocolore = "[/a=15]"
        End If


        If sfondoa.SelectedItem = "Black" Then
            quartocolore = "[/a=1]"
        End If

        If sfondoa.SelectedItem = "White" Then
            quartocolore = "[/a=0]"
        End If

    End Sub


End Class
