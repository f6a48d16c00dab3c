''' <summary>
''' Aides des tests : la fenêtre principale ouverte comme au démarrage, ses contrôles et ses menus retrouvés par leur nom,
''' et les fenêtres modales (MessageBox, Frm_About, Dialog1) lues puis fermées pendant une action.
''' </summary>
Module Aides

    Function OuvrirFenetrePrincipale() As Frm_Main
        Dim fenetre As New Frm_Main
        fenetre.Show()
        Application.DoEvents()
        Return fenetre
    End Function

    Function Controle(Of T As Control)(fenetre As Form, nom As String) As T
        Return CType(fenetre.Controls.Find(nom, True).Single(), T)
    End Function

    ''' <summary>Sous Mono, ToolStripItemCollection.Find ne descend pas dans les sous-menus : on parcourt DropDownItems.</summary>
    Iterator Function SousMenus(items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        For Each item In items.OfType(Of ToolStripMenuItem)
            Yield item
            For Each sousMenu In SousMenus(item.DropDownItems)
                Yield sousMenu
            Next
        Next
    End Function

    Function Menu(fenetre As Form, nom As String) As ToolStripMenuItem
        Return SousMenus(fenetre.MainMenuStrip.Items).Single(Function(item) item.Name = nom)
    End Function

    ''' <summary>
    ''' Lance l'action ; chaque fenêtre modale qui s'ouvre pendant ce temps est passée à lire, puis fermée.
    ''' Rend les titres des fenêtres fermées.
    ''' </summary>
    Function FermerLesFenetresModales(action As Action, Optional lire As Action(Of Form) = Nothing) As List(Of String)
        Dim titres As New List(Of String)
        Using minuteur As New Timer With {.Interval = 50}
            AddHandler minuteur.Tick,
                Sub()
                    For Each modale In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                        titres.Add(modale.Text)
                        lire?.Invoke(modale)
                        modale.Close()
                    Next
                End Sub
            minuteur.Start()
            action()
        End Using
        Return titres
    End Function

End Module
