''' <summary>
''' Builds a decorated nickname from a typed name, a chosen element and a random frame. Changing the
''' element list or the name box rebuilds aggiungielemento, which is the name wrapped in that
''' element's marker. Clicking genera picks a number from 1 to 25 and puts aggiungielemento inside
''' the matching template in nickfinale. Prompts then replace that result when the element or name
''' is missing. The field is shared between the two handlers, so genera shows the name as it stood
''' at the last selection or text change.
''' </summary>
Public Class eng_classic
    'Disposizione
    Dim aggiungielemento As String
    Private Sub eng_classic_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing this window also calls Close on iniziale, so the two forms are closed together
        ' at this point.
        iniziale.Close()
    End Sub
    Private Sub back_Click(sender As System.Object, e As System.EventArgs) Handles back.Click
        ' Hide is used rather than Close, so FormClosed does not fire and iniziale stays open.
        ' This form also keeps its typed name and selection for when it is shown again.
        Me.Hide()
        scelta_eng.Show()
    End Sub


    '-----------------------------------
    '--Aggiungi elemento al nome
    Private Sub elemento_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles elemento.SelectedIndexChanged, nomebox.TextChanged
        ' Each item is matched by its exact display text, so renaming an entry in the designer
        ' list stops its branch from matching. The name is copied again whenever nomebox changes.
        If elemento.SelectedItem = "No element" Then
            ' With "No element", the name is copied unchanged, so "abc" stays "abc".
            aggiungielemento = nomebox.Text
        End If
        '-----------------------
        If elemento.SelectedItem = "Half-moon" Then
            ' Each branch puts the same marker on both sides, with one space between marker and
            ' name, so "abc" becomes "(S) abc (S)". When nothing is selected, no branch matches
            ' and the field is left as it was.
            aggiungielemento = "(S) " + nomebox.Text + " (S)"
        End If
        '-----------------------
        If elemento.SelectedItem = "Star" Then
            aggiungielemento = "(*) " + nomebox.Text + " (*)"
        End If
        '--------------------
        If elemento.SelectedItem = "Sun" Then
            aggiungielemento = "(#) " + nomebox.Text + " (#)"
        End If
        '-----------------------
        If elemento.SelectedItem = "Heart" Then
            aggiungielemento = "(L) " + nomebox.Text + " (L)"
        End If
        '---------------------
        If elemento.SelectedItem = "Rose" Then
            aggiungielemento = "(F) " + nomebox.Text + " (F)"
        End If
        '----------------------------
        If elemento.SelectedItem = "Rainbow" Then
            aggiungielemento = "(R) " + nomebox.Text + " (R)"
        End If
        '---------------------------
        If elemento.SelectedItem = "Note" Then
            aggiungielemento = "(8) " + nomebox.Text + " (8)"
        End If
        '---------------------------
        If elemento.SelectedItem = "Letter" Then
            aggiungielemento = "(E) " + nomebox.Text + " (E)"
        End If
        '---------------------
        If elemento.SelectedItem = "Cat" Then
            aggiungielemento = "(@) " + nomebox.Text + " (@)"
        End If
        '---------------------
        If elemento.SelectedItem = "Dog" Then
            aggiungielemento = "(&) " + nomebox.Text + " (&)"
        End If
        '-----------------
        If elemento.SelectedItem = "Cake" Then
            aggiungielemento = "(^) " + nomebox.Text + " (^)"
        End If
        '------------------
        If elemento.SelectedItem = "Vampire" Then
            aggiungielemento = "(:[) " + nomebox.Text + " (:[)"
        End If
        '------------------------
        If elemento.SelectedItem = "Ball" Then
            ' Markers differ in length. This one is two letters inside the brackets, giving "(so)
            ' abc (so)".
            aggiungielemento = "(so) " + nomebox.Text + " (so)"
        End If
        '------------------------
        If elemento.SelectedItem = "Thunderbolt" Then
            aggiungielemento = "(li) " + nomebox.Text + " (li)"
        End If
    End Sub

    '---------------------------------
    '--Genera--
    Private Sub genera_Click(sender As System.Object, e As System.EventArgs) Handles genera.Click
        ' Seeds Rnd from the system timer, so repeated clicks do not replay the same sequence.
        Randomize()
        ' Numero starts at 0, but the loop always runs, so it ends between 1 and 25 and exactly
        ' one template below applies.
        Dim Numero As Integer
        Dim minimo As Integer = 1
        Dim massimo As Integer = 25
        For i = 1 To 25
            ' Int(25 * Rnd + 1) gives 1 to 25; for example, Rnd = 0.5 gives 13. Only the value from
            ' the last pass reaches the checks below.
            Numero = Int((massimo - minimo + 1) * Rnd + minimo)
        Next i

        '-----------------
        'Nick 1-------------------
        If Numero = 1 Then
            ' Before any element is chosen aggiungielemento is Nothing, and + joins it as an empty
            ' string.
            nickfinale.Text = "(¯`·._)(¯`·._)(¯`·._) " + aggiungielemento + " (¯`·._)(¯`·._)(¯`·._)"
        End If
        '--------------------
        'Nick 2------------
        If Numero = 2 Then
            ' The 25 checks are separate Ifs, but only one value can match. Each template is a
            ' fixed prefix and suffix with a space on each side of aggiungielemento.
            nickfinale.Text = "(¯`·._.·[(¯`·._) " + aggiungielemento + " (¯`·._)]·._.·´¯)"
        End If
        '-------------------
        'Nick 3-------------------------
        If Numero = 3 Then
            nickfinale.Text = "––––•(-•—(•·÷[ " + aggiungielemento + " ]÷·•)—•-)•––––"
        End If
        'Nick 4-----------------
        If Numero = 4 Then
            nickfinale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸¸.´)(`·[ " + aggiungielemento + " ]·´)(` .¸°º¤ø,¸¸,ø¤º°`°º¤ø°"
        End If
        'Nick 5--------------
        If Numero = 5 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»[¤]×´)¤··°l||l°"
        End If
        'Nick 6-----------------
        If Numero = 6 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)¤··°l||l°"
        End If
        'Nick 7-----------------
        If Numero = 7 Then
            nickfinale.Text = "°l||l°··¤(`×[¤]._|.<(+_+)>.|_.×÷·.·´¯`·)» " + aggiungielemento + " ×÷·.·´¯`·)»[¤]×´)._|.<(+_+)>.|_.¤··°l||l°"
        End If
        'Nick 8------------------
        If Numero = 8 Then
            nickfinale.Text = "·´´¯`··._.·`·.¸¸.·´´¯`·( " + aggiungielemento + " )·´´¯`··._.·`·.¸¸.·´´¯`·"
        End If
        'Nick 9---------------------
        If Numero = 9 Then
            ' For example, with Numero = 9 and "(*) abc (*)", the result is "-·=»‡«=·- (*) abc (*)
            ' -·=»‡«=·-".
            nickfinale.Text = "-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-"
        End If
        'Nick 10--------------------
        If Numero = 10 Then
            nickfinale.Text = "-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-"
        End If
        'Nick 11-------------------
        If Numero = 11 Then
            nickfinale.Text = "•·.·´¯`·.·-=|©|=-•.·´¯`·-> " + aggiungielemento + " <-·´¯`·.•-=|©|=-·.·´¯`·.·•"
        End If
        'Nick 12-----------------
        If Numero = 12 Then
            nickfinale.Text = "—(••·.·´¯`·.·-=|©|=-•.·´¯`·->·÷[( " + aggiungielemento + " )]÷·<-·´¯`·.•-=|©|=-·.·´¯`·.·••)—"
        End If
        'Nick 13--------------
        If Numero = 13 Then
            nickfinale.Text = "¸.´)(`·[-·=»‡«=·-- -¤--^][ " + aggiungielemento + " ][^--¤- --·=»‡«=·-]·´)(` .¸"
        End If
        'Nick 14----------
        If Numero = 14 Then
            nickfinale.Text = "Oº°‘¨-·=»‡«=·- " + aggiungielemento + " -·=»‡«=·-¨‘°ºO"
        End If
        'Nick 15--------------------
        If Numero = 15 Then
            nickfinale.Text = ".·´¯`·->×º°°º×(¯`•¸·´¯) " + aggiungielemento + " (¯`·¸•´¯)×º°°º×<-·´¯`·."
        End If
        'Nick 16----------------
        If Numero = 16 Then
            nickfinale.Text = "×º°°º×Oº°‘ " + aggiungielemento + " ‘°ºO×º°°º×"
        End If
        'Nick 17----------------
        If Numero = 17 Then
            nickfinale.Text = "°º¤ø,¸¸,ø¤º°`°º¤ø,¸·!¦[·»-(¯`v´¯)-» " + aggiungielemento + " »-(¯`v´¯)-»·]¦!·°º¤ø,¸¸,ø¤º°`°º¤ø,¸"
        End If
        'Nick 18----------------
        If Numero = 18 Then
            nickfinale.Text = "°o.O°o.O(¯`·._.·[(¯`·._.·[ " + aggiungielemento + " ]·._.·´¯)]·._.·´¯)O.o°O.o°"
        End If
        'Nick 19------------
        If Numero = 19 Then
            nickfinale.Text = "•·.·´¯`·.·•- - --^[ " + aggiungielemento + " ]^-- - -•·.·´¯`·.·•"
        End If
        'Nick 20--------------
        If Numero = 20 Then
            nickfinale.Text = "¸.´)(`·[—¤÷(`[¤*•°¤*(¯`°(F)( " + aggiungielemento + " )(F)°´¯)*¤°•*¤]´)÷¤—]·´)(` .¸"
        End If
        'Nick 21----------------
        If Numero = 21 Then
            nickfinale.Text = "<º))))><.·´¯`·..·´¯`·->×º°°º× " + aggiungielemento + " ×º°°º×<-·´¯`·.¸.·´¯`·.¸><((((º>"
        End If
        'Nick 22-----------------
        If Numero = 22 Then
            nickfinale.Text = ";)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)"
        End If
        'Nick 23-----------------
        If Numero = 23 Then
            ' The shortest frame, with six characters on each side. Longer frames such as 25 can
            ' produce a long line in nickfinale.
            nickfinale.Text = "°l||l° " + aggiungielemento + " °l||l°"
        End If
        'Nick 24----------------
        If Numero = 24 Then
            nickfinale.Text = "._|.<(+_+)>.|_. " + aggiungielemento + " ._|.<(+_+)>.|_."
        End If
        'Nick 25-------------
        If Numero = 25 Then
            nickfinale.Text = "°l||l°;)°¨¨°º'°¨¨°(*)(_.·´¯`·«¤° " + aggiungielemento + " °¤»·´¯`·._)(*)°¨¨°º'°¨¨°;)°l||l°"
        End If
        '------------
        'Compilato
        If elemento.SelectedItem = "" Then
            nickfinale.Text = "Select an element!"
        End If
        ' The name checks run last, so a missing name wins over the missing-element message when
        ' both apply. The literal "Inserisci un nome" is treated the same as an empty box.
        If nomebox.Text = "Inserisci un nome" Then
            nickfinale.Text = "Enter a name!"
        ElseIf nomebox.Text = "" Then
            ' Only an exactly empty string matches here. A name made only of spaces passes and is
            ' framed like any other text.
            nickfinale.Text = "Enter a name!"
        End If


    End Sub

End Class
