' Applies the localized interface text to Form1's controls by reading strings from the
' _FRM_RicercaModificaArticoli resources. The single method Traduci only assigns values, and it
' has no branching. It writes the captions of toolbar buttons, tab pages, labels, buttons and list
' column headers, the HelpProvider1 help strings and several fonts. It dereferences each control,
' so it must run after the controls have been created. Otherwise the first assignment throws a
' NullReferenceException. Calling it more than once simply writes the same values again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each resource property is looked up through the generated ResourceManager. When no explicit
    ''' resource culture is set, that lookup uses the thread's current UI culture. To show another
    ''' language, set CurrentUICulture before calling this method.
    ''' </summary>
    Private Sub Traduci()
        
        ' Every toolbar caption comes from its own resource key. Renaming a key in the resource
        ' file breaks compilation here, because the strongly typed property disappears.
        Me.ToolBarButton1.Text = My.Resources._FRM_RicercaModificaArticoli.SalvaFtre
        Me.ToolBarButton6.Text = My.Resources._FRM_RicercaModificaArticoli.StampaFSei
        Me.ToolBarButton8.Text = My.Resources._FRM_RicercaModificaArticoli.AnnullaFsett
        Me.ToolBarButton2.Text = My.Resources._FRM_RicercaModificaArticoli.ListaFQuattr
        Me.ToolBarButton11.Text = My.Resources._FRM_RicercaModificaArticoli.Esc


        Me.TabPage1.Text = My.Resources._FRM_RicercaModificaArticoli.DatiPrincipali


        ' The PointPointPoint resource is shared by every browse button on the form, both here and
        ' further down. Editing that one string changes all of them at once.
        Me.CMD_ListaMagazzini.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.Label4.Text = My.Resources._FRM_RicercaModificaArticoli.Magazzino
        ' SetHelpString ties a text to TXT_Magazzino. HelpProvider1 shows that text when the
        ' control has focus and F1 is pressed. Nothing appears on screen until then.
        Me.HelpProvider1.SetHelpString(Me.TXT_Magazzino, My.Resources._FRM_RicercaModificaArticoli.InserireilMagazzinoincuiDepositarelamerce)

        Me.CMDPosizioneMagazzino.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint

        ' Label25, further down, is also filled from PosizioneMagazzino, so both labels always
        ' show the same text.
        Me.Label21.Text = My.Resources._FRM_RicercaModificaArticoli.PosizioneMagazzino
        Me.HelpProvider1.SetHelpString(Me.TXT_PosizMagazzino, My.Resources._FRM_RicercaModificaArticoli.IndicaLaposizioneallinternodelmagazzino)

        Me.CMDDataScadenza.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.Label18.Text = My.Resources._FRM_RicercaModificaArticoli.DataScadenza

        Me.Label17.Text = My.Resources._FRM_RicercaModificaArticoli.Capienza
        Me.Label16.Text = My.Resources._FRM_RicercaModificaArticoli.Peso


        Me.CMD_SottoCategoria.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.CMD_CategoriaMerceologica.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.CMD_UnitaMisura.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
       
        ' The help strings for the text boxes are set next to their labels but are stored
        ' separately in HelpProvider1. Changing a label caption does not change its help string.
        Me.HelpProvider1.SetHelpString(Me.TXT_SottoCategoria, My.Resources._FRM_RicercaModificaArticoli.IndicailtipodiarticolopentoleVITIOTTONE)
        Me.Label8.Text = My.Resources._FRM_RicercaModificaArticoli.SottoCategoria
        Me.HelpProvider1.SetHelpString(Me.TXT_CategoriaMerceologica, My.Resources._FRM_RicercaModificaArticoli.RappresentailRepartodiappartenenzaFerramentacasalinghi)
        Me.Label7.Text = My.Resources._FRM_RicercaModificaArticoli.CategoriaMerceologica
        Me.Label6.Text = My.Resources._FRM_RicercaModificaArticoli.UnitaMisura

        Me.TabPage2.Text = My.Resources._FRM_RicercaModificaArticoli.AltriDati

        Me.CMD_DataUltimaModifica.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.CMD_DataInserimento.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        ' ScortaMinima and Giacenza are reused for Label23 and Label22 below. The two sets of
        ' labels therefore always match.
        Me.Label20.Text = My.Resources._FRM_RicercaModificaArticoli.ScortaMinima
        Me.Label19.Text = My.Resources._FRM_RicercaModificaArticoli.Giacenza

        Me.CMD_Iva.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Me.Label5.Text = My.Resources._FRM_RicercaModificaArticoli.Iva
        ' The price and markup help strings attach to the text boxes, not to the labels. F1 help
        ' works only while the text box has focus.
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoVendita, My.Resources._FRM_RicercaModificaArticoli.Prezzodivenditadellarticolocomprensivodiricaricobase)
        Me.Label15.Text = My.Resources._FRM_RicercaModificaArticoli.PrezzoVendita
        Me.HelpProvider1.SetHelpString(Me.TXT_PrezzoAcquisto, My.Resources._FRM_RicercaModificaArticoli.Prezzodiacquistodellarticolo)
        Me.Label14.Text = My.Resources._FRM_RicercaModificaArticoli.PrezzoAcquisto
        Me.HelpProvider1.SetHelpString(Me.TXT_RicaricoBase, My.Resources._FRM_RicercaModificaArticoli.percentualediguadagniochesivuoleimpostaresudiesso)
        Me.Label12.Text = My.Resources._FRM_RicercaModificaArticoli.RicaricoBase
        Me.Label10.Text = My.Resources._FRM_RicercaModificaArticoli.DataUltimaModifica
        Me.Label9.Text = My.Resources._FRM_RicercaModificaArticoli.DataInserimento


        Me.TabPage3.Text = My.Resources._FRM_RicercaModificaArticoli.Forniture

        ' These three toolbar buttons belong to the supply tab. Cancella is also used for
        ' CMD_Cancella, so both delete captions stay the same.
        Me.ToolBarButton7.Text = My.Resources._FRM_RicercaModificaArticoli.Nuovo
        Me.ToolBarButton13.Text = My.Resources._FRM_RicercaModificaArticoli.Modifica
        Me.ToolBarButton12.Text = My.Resources._FRM_RicercaModificaArticoli.Cancella

        Me.HelpProvider1.SetHelpString(Me.ListView1, My.Resources._FRM_RicercaModificaArticoli.Listadeifornitoridellarticoloselezionato)

        Me.TabPage5.Text = My.Resources._FRM_RicercaModificaArticoli.Note
        Me.Label1.Text = My.Resources._FRM_RicercaModificaArticoli.Descrizione
        Me.Label2.Text = My.Resources._FRM_RicercaModificaArticoli.Codicebarre
        Me.Label3.Text = My.Resources._FRM_RicercaModificaArticoli.eanUnotre
        
        Me.Label11.Text = My.Resources._FRM_RicercaModificaArticoli.CodiceArticolo

       
        ' The closing lines of the method assign TabPage4, TabPage6 and TabPage7 again. Changing
        ' only the resource key here therefore has no visible effect.
        Me.TabPage4.Text = My.Resources._FRM_RicercaModificaArticoli.CercaArticolo

        Me.TabPage6.Text = My.Resources._FRM_RicercaModificaArticoli.SceltaArticolo
        Me.CMD_Deseleziona.Text = My.Resources._FRM_RicercaModificaArticoli.DeselezionaTutto
        Me.Button1.Text = My.Resources._FRM_RicercaModificaArticoli.SelezionaTutto
        ' Articolo and CodArticolo also feed ColumnHeader1 and ColumnHeader2, which keeps the
        ' selection list and its headers in step.
        Me.Articolo.Text = My.Resources._FRM_RicercaModificaArticoli.Articolo
        Me.CodArticolo.Text = My.Resources._FRM_RicercaModificaArticoli.CodArticolo
        Me.TabPage7.Text = My.Resources._FRM_RicercaModificaArticoli.ModificaArticolo
        Me.CMD_Cancella.Text = My.Resources._FRM_RicercaModificaArticoli.Cancella

        'per preservare le schede rtf dall'orribile Arial della tastiera americana
        TXT_VarRaggStatistico.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' Each call builds a new Font at 8 points in the regular style, with the family name taken
        ' from the Arial resource. GraphicsUnit.Point makes the size independent of screen
        ' resolution. The last argument is the GDI character-set byte.
        TXT_VarSottoCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' The three search buttons get 8.25 points in bold, which sets them apart from the 8-point
        ' regular text boxes beside them. Their captions reuse PointPointPoint.
        Cmd_cercaXraggStat.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXraggStat.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Cmd_cercaXSottoCateg.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXSottoCateg.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        Cmd_cercaXCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXCategorie.Text = My.Resources._FRM_RicercaModificaArticoli.PointPointPoint
        TXT_VarCodRagStat.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarCodSottoCat.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarCodCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ' Both the font and the text of Label25, LBL_SottoCategorie and LBL_Categorie are set
        ' here, so these labels ignore any font chosen in the designer.
        Label25.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label25.Text = My.Resources._FRM_RicercaModificaArticoli.PosizioneMagazzino
        LBL_SottoCategorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_SottoCategorie.Text = My.Resources._FRM_RicercaModificaArticoli.SottoCategoria
        LBL_Categorie.Font = New System.Drawing.Font(My.Resources._FRM_RicercaModificaArticoli.Arial, 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_Categorie.Text = My.Resources._FRM_RicercaModificaArticoli.Categoria

        ' This second group of labels reuses resources that were already used for the main tab.
        ' RicPointBase is its only key of its own.
        Label24.Text = My.Resources._FRM_RicercaModificaArticoli.RicPointBase
        Label23.Text = My.Resources._FRM_RicercaModificaArticoli.ScortaMinima
        Label22.Text = My.Resources._FRM_RicercaModificaArticoli.Giacenza
        Label13.Text = My.Resources._FRM_RicercaModificaArticoli.Prezzo
        ' ColumnHeader2 receives CodArticolo and ColumnHeader1 receives Articolo. The header
        ' numbers do not follow the column order of the texts.
        ColumnHeader2.Text = My.Resources._FRM_RicercaModificaArticoli.CodArticolo
        ColumnHeader1.Text = My.Resources._FRM_RicercaModificaArticoli.Articolo
        ' The unqualified Text property is the form's own title bar caption.
        Text = My.Resources._FRM_RicercaModificaArticoli.Articoli
        TabPage4.Text = My.Resources._FRM_RicercaModificaArticoli.CercaArticolo
        TabPage6.Text = My.Resources._FRM_RicercaModificaArticoli.SceltaArticolo
        TabPage7.Text = My.Resources._FRM_RicercaModificaArticoli.ModificaArticolo
    End Sub
End Class
