''' <summary>
''' A startup form that switches its welcome text and button caption between Italian and English
''' when a language is picked from the dropdown. Clicking the button opens the Italian or English
''' selection form, chosen by reading that caption back. A link label opens a web page.
''' </summary>
Public Class iniziale
    
    ''' <summary>
    ''' Any selection other than "Italiano" falls through to the English texts.
    ''' </summary>
    Private Sub linguatendina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linguatendina.SelectedIndexChanged
        If linguatendina.SelectedItem = "Italiano" Then
            testo_benvenuto.Text = "Grazie per aver scaricato Msn nick generator 6!"
        Else
            testo_benvenuto.Text = "Thanks for downloading Msn nick generator 6!"
        End If


        If linguatendina.SelectedItem = "Italiano" Then
            bottone.Enabled = True
        Else
            bottone.Enabled = True
        End If


        If linguatendina.SelectedItem = "Italiano" Then
            bottone.Text = "Avanti"
        Else
            bottone.Text = "Next"
        End If


    End Sub

    Private Sub bottone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottone.Click
        ' The language is inferred from the caption set on selection, so changing "Avanti" there
        ' would send Italian users to scelta_eng.
        If bottone.Text = "Avanti" Then
            scelta_ita.Show()

        Else
            scelta_eng.Show()
        End If
    End Sub

    Private Sub iniziale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'aggiungo link iniziale
        LinkSito.Text = "Msn nick generator 6!"
        ' The link starts at character 0 and stores the address as LinkData, which the click
        ' handler reads.
        LinkSito.Links.Add(0, 100, "http://www.site-home.example/2009/12/07/msn-nick-generator-6-generatore-di-nick-personalizzati-per-msn/")
    End Sub

    Private Sub LinkSito_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSito.LinkClicked
        ' Process.Start opens the stored address with its associated program.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub
End Class
