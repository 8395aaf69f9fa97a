''' <summary>
''' Windows Forms screen that builds a decorated nickname from the name typed in nomebox. The symbol
''' picked in elemento is wrapped around the name and kept in aggiungielemento, which is rebuilt on
''' every list or text change. When genera is clicked, one of 25 decorative frames is picked at
''' random, placed around that value and shown in nickfinale. Input checks run after the frame is
''' written, so a warning replaces the result. The indietro button hides this screen and shows
''' scelta_ita, while closing this window also closes iniziale.
''' </summary>
Public Class ita_classica
    ''' <summary>
    ''' Name already wrapped in the chosen symbol. It is rebuilt when the selection or nomebox
    ''' changes.
    ''' </summary>
    Dim aggiungielemento As String

    Private Sub ita_classica_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this window by any means also closes the iniziale form.
        iniziale.Close()
    End Sub

    Private Sub indietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indietro.Click
        ' Hide does not raise FormClosed, so iniziale stays open and this form keeps its typed
        ' name and selection for when it is shown again.
        Me.Hide()
        scelta_ita.Show()
    End Sub

    ''' <summary>
    ''' Handles both the list and the text box, so the wrapped name always matches the current pair.
    ''' The Ifs test distinct items, so at most one assigns. If no item matches or nothing is
    ''' selected, aggiungielemento keeps its previous value, or stays Nothing, which concatenates as
    ''' an empty string. For example, "Stella" with the text abc gives "(*) abc (*)".
    ''' </summary>
    Private Sub elemento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elemento.SelectedIndexChanged, nomebox.TextChanged
        If elemento.SelectedItem = "Nessuno" Then
            aggiungielemento = nomebox.Text
        End If

        If elemento.SelectedItem = "Mezzaluna" Then
            aggiungielemento = "(S) " & nomebox.Text & " (S)"
        End If

        If elemento.SelectedItem = "Stella" Then
            aggiungielemento = "(*) " & nomebox.Text & " (*)"
        End If

        If elemento.SelectedItem = "Sole" Then
            aggiungielemento = "(#) " & nomebox.Text & " (#)"
        End If

        If elemento.SelectedItem = "Cuore" Then
            aggiungielemento = "(L) " & nomebox.Text & " (L)"
        End If

        If elemento.SelectedItem = "Rosa" Then
            aggiungielemento = "(F) " & nomebox.Text & " (F)"
        End If

        If elemento.SelectedItem = "Arcobaleno" Then
            aggiungielemento = "(R) " & nomebox.Text & " (R)"
        End If

        If elemento.SelectedItem = "Nota" Then
            aggiungielemento = "(8) " & nomebox.Text & " (8)"
        End If

        If elemento.SelectedItem = "Lettera" Then
            aggiungielemento = "(E) " & nomebox.Text & " (E)"
        End If

        If elemento.SelectedItem = "Gatto" Then
            aggiungielemento = "(@) " & nomebox.Text & " (@)"
        End If

        If elemento.SelectedItem = "Cane" Then
            aggiungielemento = "(&) " & nomebox.Text & " (&)"
        End If

        If elemento.SelectedItem = "Torta" Then
            aggiungielemento = "(^) " & nomebox.Text & " (^)"
        End If

        If elemento.SelectedItem = "Vampiro" Then
            aggiungielemento = "(:[) " & nomebox.Text & " (:[)"
        End If

        If elemento.SelectedItem = "Pallone" Then
            aggiungielemento = "(so) " & nomebox.Text & " (so)"
        End If

        If elemento.SelectedItem = "Fulmine" Then
            aggiungielemento = "(li) " & nomebox.Text & " (li)"
        End If
    End Sub

    Private Sub genera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genera.Click

        ' Randomize seeds Rnd from the system timer, so each click gives a different sequence.
        Randomize()
        Dim Num As Integer
        Dim I As Integer
        Dim Minimo As Integer = 1
        Dim Massimo As Integer = 25
        I = 1
        ' The loop draws 25 times, but only the draw from the last pass stays in Num for the frame
        ' choice below.
        Do
            ' Rnd is in [0, 1), so 25 * Rnd + 1 lies in [1, 26), and Int truncates it to a whole
            ' number from 1 to 25. For example, Rnd = 0.5 gives 13.5, which becomes 13.
            Num = Int((Massimo - Minimo + 1) * Rnd() + Minimo)
            I += 1
        Loop While I <= 25

        ' Num is always between 1 and 25 and each If tests a different value, so exactly one frame
        ' is written to nickfinale on every click.
        If Num = 1 Then
            nickfinale.Text = "(¯`·._)(¯`·._)(¯`·._) " & aggiungielemento & " (¯`·._)(¯`·._)(¯`·._)"
        End If

        If Num = 2 Then
            nickfinale.Text = "(¯`·._.·[(¯`·._) " & aggiungielemento & " (¯`·._)]·._.·´¯)"
        End If

        If Num = 3 Then
            nickfinale.Text = "––––•(-•—(•·÷[ " & aggiungielemento & " ]÷·•)—•-)•––––"
        End If

        If Num = 4 Then
            nickfinale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸¸.´)(`·[ " & aggiungielemento & " ]·´)(` .¸°º¤ø,¸¸,ø¤º°`°º¤ø°"
        End If

        If Num = 5 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]»-(¯`v´¯)-» " & aggiungielemento & " »-(¯`v´¯)-»[¤]×´)¤··°l||l°"
        End If

        If Num = 6 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]×÷·.·´¯`·)» " & aggiungielemento & " ×÷·.·´¯`·)»[¤]×´)¤··°l||l°"
        End If

        If Num = 7 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]._|.<(+_+)>.|_.×÷·.·´¯`·)» " & aggiungielemento & " ×÷·.·´¯`·)»[¤]×´)._|.<(+_+)>.|_.¤··°l||l°"
        End If

        If Num = 8 Then
            nickfinale.Text = "·´´¯`··._.·`·.¸¸.·´´¯`·( " & aggiungielemento & " )·´´¯`··._.·`·.¸¸.·´´¯`·"
        End If

        If Num = 9 Then
            nickfinale.Text = "-·=»‡«=·- " & aggiungielemento & " -·=»‡«=·-"
        End If

        If Num = 10 Then
            nickfinale.Text = "-·=»‡«=·-- -¤--^][ " & aggiungielemento & " ][^--¤- --·=»‡«=·-"
        End If

        If Num = 11 Then
            nickfinale.Text = "•·.·´¯`·.·-=|©|=-•.·´¯`·-> " & aggiungielemento & " <-·´¯`·.•-=|©|=-·.·´¯`·.·•"
        End If

        If Num = 12 Then
            nickfinale.Text = "—(••·.·´¯`·.·-=|©|=-•.·´¯`·->·÷[( " & aggiungielemento & " )]÷·<-·´¯`·.•-=|©|=-·.·´¯`·.·••)—"
        End If

        If Num = 13 Then
            nickfinale.Text = "¸.´)(`·[-·=»‡«=·-- -¤--^][ " & aggiungielemento & " ][^--¤- --·=»‡«=·-]·´)(` .¸"
        End If

        If Num = 14 Then
            nickfinale.Text = "Oº°‘¨-·=»‡«=·- " & aggiungielemento & " -·=»‡«=·-¨‘°ºO"
        End If

        If Num = 15 Then
            nickfinale.Text = ".·´¯`·->×º°°º×(¯`•¸·´¯) " & aggiungielemento & " (¯`·¸•´¯)×º°°º×<-·´¯`·."
        End If

        If Num = 16 Then
            nickfinale.Text = "×º°°º×Oº°‘ " & aggiungielemento & " ‘°ºO×º°°º×"
        End If

        If Num = 17 Then
            nickfinale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸·!¦[·»-(¯`v´¯)-» " & aggiungielemento & " »-(¯`v´¯)-»·]¦!·°º¤ø,¸¸,ø¤º°`°º¤ø,¸"
        End If

        If Num = 18 Then
            nickfinale.Text = "°o.O°o.O(¯`·._.·[(¯`·._.·[ " & aggiungielemento & " ]·._.·´¯)]·._.·´¯)O.o°O.o°"
        End If

        If Num = 19 Then
            nickfinale.Text = "•·.·´¯`·.·•- - --^[ " & aggiungielemento & " ]^-- - -•·.·´¯`·.·•"
        End If

        If Num = 20 Then
            nickfinale.Text = "¸.´)(`·[—¤÷(`[¤*•°¤*(¯`°(F)( " & aggiungielemento & " )(F)°´¯)*¤°•*¤]´)÷¤—]·´)(` .¸"
        End If

        If Num = 21 Then
            nickfinale.Text = "<º))))><.·´¯`·..·´¯`·->×º°°º× " & aggiungielemento & " ×º°°º×<-·´¯`·.¸.·´¯`·.¸><((((º>"
        End If

        If Num = 22 Then
            nickfinale.Text = ";)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " & aggiungielemento & " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)"
        End If

        If Num = 23 Then
            nickfinale.Text = "°l||l° " & aggiungielemento & " °l||l°"
        End If

        If Num = 24 Then
            nickfinale.Text = "._|.<(+_+)>.|_. " & aggiungielemento & " ._|.<(+_+)>.|_."
        End If

        If Num = 25 Then
            nickfinale.Text = "°l||l°;)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " & aggiungielemento & " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)°l||l°"
        End If

        ' This check runs after a frame has been written, so its message overwrites the decorated
        ' nickname.
        If elemento.SelectedItem = "" Then
            nickfinale.Text = "Seleziona l'elemento da aggiungere!"
        End If

        ' The default prompt text counts as no name. Because the name checks come last, "Inserisci
        ' un nome!" wins when both the name and the selection are missing.
        If nomebox.Text = "Inserisci un nome" Then
            nickfinale.Text = "Inserisci un nome!"
        End If

        ' A cleared text box gets the same message as the default prompt, and it overrides any
        ' frame or selection message set above.
        If nomebox.Text = "" Then
            nickfinale.Text = "Inserisci un nome!"
        End If
    End Sub

End Class
