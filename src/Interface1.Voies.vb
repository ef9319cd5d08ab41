Imports System.Configuration
Imports Phidgets
Imports Phidgets.Events

Partial Public Class Interface1
    Inherits Form

#Region " No Phidget "

    'boolean et stocke si le module est reconnu
    '********************************************************************************************
    '********************************************************************************************

#End Region

#Region " Declaration des objets utiles pour acceder aux capteurs et actionneurs PHIDGETS "

    '********************************************************************************************
    '********************************************************************************************

#End Region

#Region " Controles "

#End Region

#Region " Listes de labels et de cases à cocher correspondant aux capteurs et actionneurs PHIDGETS "

    '****************************************************************************************
    '********* ENTREES ANALOGIQUES 
    '****************************************************************************************

    '****************************************************************************************
    '********* ENTREES LOGIQUES
    '****************************************************************************************

    '****************************************************************************************
    '********* SORTIES LOGIQUES
    '****************************************************************************************

    '****************************************************************************************
    '********* TABLE DES LIGNES DE CONFIGURATION
    '****************************************************************************************

    '****************************************************************************************
#End Region

#Region " Import des textes à afficher en cas d'erreur, de confirmation, etc. "

#End Region

#Region "  Configuration Interface application "

    <ConfigurationProperty("jitDebugging", DefaultValue:=False)> _
    Public Property JitDebugging() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

#End Region

#Region "Remplissage des Tableaux"

    ''' <summary>
    ''' Only even-indexed bytes are written, each followed by a comma: {10, 20, 30} gives "10,30,".
    ''' An empty array gives an empty string.
    ''' </summary>
    Public Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim i As Integer
        Dim sOutput As String = String.Empty
        For i = 0 To arrInput.Length - 1 Step 2
            sOutput += arrInput(i).ToString & ","
        Next
        ' Lower-casing leaves digits and commas unchanged.
        Return sOutput.ToString.ToLower
    End Function


#End Region

#Region "Affichage des entrées analogiques"

    Public Sub charge_config_EA()
        Dim Filtre As String 'Phrase de recherche 
        Filtre = "Id_Config='" & Replace(Config_selectionnee, "'", "''") & "' AND Type='" & msgboxL(52) & "'"

        ' Setting RowFilter re-filters the view, so every Item(i) below reads the filtered rows.
        ' Each charge_config_* call sets it again.
        Me.DV_Configuration.RowFilter = Filtre    'Critere de recherche

        Dim i As Short = 0
        'on cache toutes les entrées/sorties
        Do
            T_EA_txt(i).Hide()
            T_EA(i).Hide()
            T_EA_UA(i).Hide()
            i = i + 1
        Loop While (i <= 7)

        Dim j As Short = 0
        Dim Num_Capteur As Short = 0
        Dim nd As Short
        ' The board's own count caps the loop, at most eight: 8 sensors gives nd = 7, 4 sensors
        ' gives nd = 3.
        nd = Math.Min(Me.la1018.sensors.Count, 8) - 1     'Nb total d'entrées sur la platine d'acquisition


        'Ajustement valeur pour travailler en local 
        If simulation Then
            ' Simulation always walks all eight rows, whatever the board reports.
            nd = 7
        End If

        ' si le système n'est pas en simulation et si le capteur n'est pas connecté
        If (simulation = False And la1018.Attached = False) Then
            ' Outside simulation, a detached board leaves every analogue input hidden, as the loop
            ' above set them.
            Exit Sub
        End If

        For i = 0 To nd                         '!! le 0 est le numéro de l'entrée analogique

            'mémorisation de la ligne de configuration pour traitement ultérieur 
            'index de la ligne de configuration sur l'ecran = 0 et index de la ligne de configuration en memoire 

            'Recup du numero porté sur l'ecran 

            Num_Capteur = Me.DV_Configuration.Item(i).Item("Numero")

            T_EA_actif(i) = Me.DV_Configuration.Item(i).Item("Activee")                                                                           'Est ce que les entrées sont actives ?
            T_EA_log(i) = Me.DV_Configuration.Item(i).Item("Log")
            leslignes_config(i) = Me.DV_Configuration.Item(i).Row

            'collage du champ design dans le libellé
            T_EA_txt(Val(Num_Capteur)).DataBindings.Clear()
            T_EA_txt(Val(Num_Capteur)).DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DV_Configuration.Item(i), "Libelle"))

            'rafraichissement de toutes les valeurs
            T_EA_décalage(i) = Me.DV_Configuration.Item(i).Item("Ecart")
            Sensibilité(i) = Me.DV_Configuration.Item(i).Item("Sensibilite")

            'Modification de la sensibilité de l'entrée analogique 
            If simulation = False Then la1018.sensors.Item(i).Sensitivity = Sensibilité(i)

            ' Recuperation des d1 et d2 afin de les memoriser 
            Dim Num_Capteur_texte As String = Me.DV_Configuration.Item(i).Item("Capteur")
            ' Neutral scaling, d1 = 1 and d2 = 0, stays when no Capteur row has this identifier.
            T_EA_d1(i) = 1
            T_EA_d2(i) = 0
            Dim monCapteur As Dataset1.CapteurRow
            For Each monCapteur In Form1.DS_F1.Capteur
                If monCapteur.Id_Capteur = Num_Capteur_texte Then
                    ' Val reads the leading number of the text and gives 0 when there is none.
                    T_EA_d1(i) = Val(monCapteur.d1)
                    T_EA_d2(i) = Val(monCapteur.d2)
                    T_EA_UA(i).Text = monCapteur.Unite_abrege
                    ' The first matching Capteur row wins.
                    Exit For
                End If
            Next

            ' Only active inputs are shown again; inactive ones stay hidden.
            If T_EA_actif(i) = True Then
                T_EA_txt(Val(Num_Capteur)).Show()
                T_EA(i).Show()
                T_EA_UA(i).Show()
            End If
            ' conversion runs for every row up to nd, active or not.
            conversion(i)
        Next

    End Sub

#End Region

#Region "Affichage des entrees logiques"
    Public Sub charge_config_EL()  'Selection de la ligne de gauche apres la config_Fsup
        Dim Filtre As String 'Phrase de recherche 
        Filtre = "Id_Config='" & Replace(Config_selectionnee, "'", "''") & "' AND Type='" & msgboxL(77) & "'"

        Me.DV_Configuration.RowFilter = Filtre    'Critere de recherche


        'on cache toutes les entrées/sorties
        Dim i As Short = 0
        Do
            T_EL_txt(i).Hide()
            T_EL(i).Hide()
            T_EL_valeur_CPT(i).Hide()
            i = i + 1
        Loop While (i <= 7)

        Dim j As Short = 0
        Dim Num_Capteur As Short = 0

        Dim nd As Short
        ' At most eight digital inputs; simulation forces all eight.
        nd = Math.Min(Me.la1018.inputs.Count, 8) - 1 'Nb total d'entrees sur la platine d'entree
        If simulation = True Then nd = 7

        For i = 0 To nd

            'Recup du numero entoure sur l'ecran 
            Num_Capteur = Me.DV_Configuration.Item(i).Item("Numero")
            leslignes_config(i) = Me.DV_Configuration.Item(i).Row                                                                       'mémorisation de la ligne de configuration pour traitement ultérieur

            T_EL_actif(i) = Me.DV_Configuration.Item(i).Item("Activee")                                                                          'Est ce que les entrées sont actives ?
            T_EL_log(i) = Me.DV_Configuration.Item(i).Item("Log")
            T_EL_NO(i) = Me.DV_Configuration.Item(i).Item("NONF")
            T_EL_predivise(i) = Val(Me.DV_Configuration.Item(i).Item("Diviseur"))

            'collage du champ design dans le libellé
            T_EL_txt(Val(Num_Capteur)).DataBindings.Clear()
            T_EL_txt(Val(Num_Capteur)).DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DV_Configuration.Item(i), "Libelle"))

            ' Recuperation des d1 et d2 afin de les memoriser 
            Dim Num_Capteur_texte As String = Me.DV_Configuration.Item(i).Item("Capteur")
            T_EL_d1(i) = 1
            T_EL_d2(i) = 0
            T_EL_Type_capt(i) = ""
            Dim monCapteur As Dataset1.CapteurRow
            For Each monCapteur In Form1.DS_F1.Capteur
                If monCapteur.Id_Capteur = Num_Capteur_texte Then
                    T_EL_d1(i) = Val(monCapteur.d1)
                    T_EL_d2(i) = Val(monCapteur.d2)
                    T_EL_Type_capt(i) = monCapteur.Type_capteur
                    Exit For
                End If
            Next
            'traitements des capteurs actifs
            If T_EL_actif(i) = True Then
                T_EL_txt(Val(Num_Capteur)).Show()
                ' Only counting inputs (msgboxL(66), as in the counting code) show their counter
                ' label. Every other active type has it hidden.
                If T_EL_Type_capt(i) = msgboxL(66) Then
                    T_EL_valeur_CPT(Val(Num_Capteur)).Show()
                Else
                    T_EL_valeur_CPT(Val(Num_Capteur)).Hide()
                End If

                'Traitements des capteurs qui sont alimentes par la sortie etalon
                If (T_EL_valeur_B(i).Text = "ETALON" And T_EL_NO(i) = "NO") Or (T_EL_valeur_B(i).Text = "NON ETALON" And T_EL_NO(i) = "NF") Then
                    ' The calibration text is written only for sensors of type "Etalon". Other
                    ' types keep their previous text.
                    If (T_EL_Type_capt(i) = "Etalon") Then
                        T_EL_valeur_CAL(i).Text = Me.msgboxL(17) 'capteur non étalonné
                    End If

                Else
                    'traitements des capteurs qui ne sont pas alimentes par la sortie etalon
                    T_EL(i).Show()

                    If T_EL_Type_capt(i) = "Etalon" Then
                        T_EL_valeur_CAL(i).Text = Me.msgboxL(18) 'capteur étalonné
                    End If
                End If


            End If
        Next

    End Sub
#End Region

#Region "Affichage des sorties logiques"
    Public Sub charge_config_SL()  'Selection de la ligne de gauche apres la config_Fsup
        Dim Filtre As String 'Phrase de recherche 
        Filtre = "Id_Config='" & Replace(Config_selectionnee, "'", "''") & "' AND Type='" & msgboxL(79) & "'"

        Me.DV_Configuration.RowFilter = Filtre    'Critere de recherche

        Dim i As Short = 0

        'on cache toutes les entrées/sorties
        Do
            T_SL(i).Hide()
            T_SL_cons(i).Hide()
            i = i + 1
        Loop While (i <= 7)

        Dim j As Short = 0
        Dim Num_Capteur As Short = 0

        Dim nd As Short
        ' At most eight digital outputs; simulation forces all eight.
        nd = Math.Min(Me.la1018.outputs.Count, 8) - 1    'Nb total de sorties sur la platine d'entree


        If simulation = True Then nd = 7


        For i = 0 To nd
            Num_Capteur = Me.DV_Configuration.Item(i).Item("Numero")                                              'Recup du numero entoure sur l'ecran 
            leslignes_config(i) = Me.DV_Configuration.Item(i).Row                                           'mémorisation de la ligne de configuration pour traitement ultérieur
            T_SL_actif(i) = Me.DV_Configuration.Item(i).Item("Activee")                                             'Est ce que les entrées sont actives ?
            T_SL_log(i) = Me.DV_Configuration.Item(i).Item("Log")
            T_SL_NO(i) = Me.DV_Configuration.Item(i).Item("NONF")

            'collage du champ design dans le libellé
            T_SL_txt(Val(Num_Capteur)).DataBindings.Clear()
            T_SL_txt(Val(Num_Capteur)).DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DV_Configuration.Item(i), "Libelle"))

            ' Recuperation des d1 et d2 afin de les memoriser 
            Dim Num_Capteur_texte As String = Me.DV_Configuration.Item(i).Item("Capteur")
            T_SL_d1(i) = 1
            T_SL_d2(i) = 0
            T_SL_Type_capt(i) = ""
            Dim monCapteur As Dataset1.CapteurRow
            For Each monCapteur In Form1.DS_F1.Capteur
                If monCapteur.Id_Capteur = Num_Capteur_texte Then
                    T_SL_d1(i) = Val(monCapteur.d1)
                    T_SL_d2(i) = Val(monCapteur.d2)
                    T_SL_Type_capt(i) = monCapteur.Type_capteur
                    Exit For
                End If
            Next

            'affichage du libellé 
            If T_SL_actif(i) = True Then
                T_SL_txt(Val(Num_Capteur)).Show()
                ' The button is indexed by the screen number, not by the row index i used for T_SL
                ' and T_SL_cons.
                B_SL(Num_Capteur).Enabled = True


                If Not simulation Then
                    ' Any exception reading the output state is swallowed and leaves T_SL_cons(i)
                    ' hidden, as the reset loop left it.
                    Try
                        If la1018.outputs.Item(i) = True Then
                            T_SL_cons(i).Show()
                        Else
                            T_SL_cons(i).Hide()
                        End If
                    Catch ex As Exception

                    End Try
                End If


                'traitements des capteurs actifs
                'capteurs qui sont alimentés par la sortie etalon
                If (Me.T_SL_valeur_B(i).Text = "ETALON" And Me.T_SL_NO(i) = "NO") Or (Me.T_SL_valeur_B(i).Text = "NON ETALON" And Me.T_SL_NO(i) = "NF") Then
                    T_SL(i).Hide()
                    T_SL_valeur_CAL(i).Text = Me.msgboxL(17) 'capteur non étalonné
                Else

                    'capteurs non alimentés par la sortie etalon
                    'affichage de la case a croix 
                    'affichage du libelle capteur étalonné

                    T_SL(i).Show()
                    T_SL_valeur_CAL(i).Text = Me.msgboxL(18) 'capteur étalonné
                End If
            Else
                ' An inactive output has its caption hidden and its button disabled, so it cannot
                ' be operated.
                T_SL_txt(Val(Num_Capteur)).Hide()
                B_SL(Num_Capteur).Enabled = False
            End If
        Next
    End Sub
#End Region

#Region " Connexion de la platine "

    ''' <summary>
    ''' Every array filled here must already hold at least eight slots, since indexes 0 to 7 are
    ''' written.
    ''' </summary>
    Private Sub Interface1_Load() Handles MyBase.Load             'creation des cases a cocher et des label pour le module d'interface

        Dim i As Short, j As Short

        la1018_reseau = False   'initialisation booleen de presence interface

        T_EA_txt(0) = EA0_txt
        T_EA_txt(1) = EA1_txt
        T_EA_txt(2) = EA2_txt
        T_EA_txt(3) = EA3_txt
        T_EA_txt(4) = EA4_txt
        T_EA_txt(5) = EA5_txt
        T_EA_txt(6) = EA6_txt
        T_EA_txt(7) = EA7_txt
        T_EA(0) = EA0
        T_EA(1) = EA1
        T_EA(2) = EA2
        T_EA(3) = EA3
        T_EA(4) = EA4
        T_EA(5) = EA5
        T_EA(6) = EA6
        T_EA(7) = EA7
        T_EA_valeur_B(0) = Champ_EA0
        T_EA_valeur_B(1) = Champ_EA1
        T_EA_valeur_B(2) = Champ_EA2
        T_EA_valeur_B(3) = Champ_EA3
        T_EA_valeur_B(4) = Champ_EA4
        T_EA_valeur_B(5) = Champ_EA5
        T_EA_valeur_B(6) = Champ_EA6
        T_EA_valeur_B(7) = Champ_EA7
        T_EA_UA(0) = UA0
        T_EA_UA(1) = UA1
        T_EA_UA(2) = UA2
        T_EA_UA(3) = UA3
        T_EA_UA(4) = UA4
        T_EA_UA(5) = UA5
        T_EA_UA(6) = UA6
        T_EA_UA(7) = UA7

        T_EL_txt(0) = EL0_txt
        T_EL_txt(1) = EL1_txt
        T_EL_txt(2) = EL2_txt
        T_EL_txt(3) = EL3_txt
        T_EL_txt(4) = EL4_txt
        T_EL_txt(5) = EL5_txt
        T_EL_txt(6) = EL6_txt
        T_EL_txt(7) = EL7_txt
        T_EL(0) = EL0
        T_EL(1) = EL1
        T_EL(2) = EL2
        T_EL(3) = EL3
        T_EL(4) = EL4
        T_EL(5) = EL5
        T_EL(6) = EL6
        T_EL(7) = EL7
        T_EL_valeur_B(0) = Champ_EL0
        T_EL_valeur_B(1) = Champ_EL1
        T_EL_valeur_B(2) = Champ_EL2
        T_EL_valeur_B(3) = Champ_EL3
        T_EL_valeur_B(4) = Champ_EL4
        T_EL_valeur_B(5) = Champ_EL5
        T_EL_valeur_B(6) = Champ_EL6
        T_EL_valeur_B(7) = Champ_EL7
        T_EL_valeur_CPT(0) = Champ_fixe0
        T_EL_valeur_CPT(1) = Champ_fixe1
        T_EL_valeur_CPT(2) = Champ_fixe2
        T_EL_valeur_CPT(3) = Champ_fixe3
        T_EL_valeur_CPT(4) = Champ_fixe4
        T_EL_valeur_CPT(5) = Champ_fixe5
        T_EL_valeur_CPT(6) = Champ_fixe6
        T_EL_valeur_CPT(7) = Champ_fixe7
        T_EL_valeur_CAL(0) = CAL_LOG0
        T_EL_valeur_CAL(1) = CAL_LOG1
        T_EL_valeur_CAL(2) = CAL_LOG2
        T_EL_valeur_CAL(3) = CAL_LOG3
        T_EL_valeur_CAL(4) = CAL_LOG4
        T_EL_valeur_CAL(5) = CAL_LOG5
        T_EL_valeur_CAL(6) = CAL_LOG6
        T_EL_valeur_CAL(7) = CAL_LOG7


        B_SL(0) = Bouton_SL0
        B_SL(1) = Bouton_SL1
        B_SL(2) = Bouton_SL2
        B_SL(3) = Bouton_SL3
        B_SL(4) = Bouton_SL4
        B_SL(5) = Bouton_SL5
        B_SL(6) = Bouton_SL6
        B_SL(7) = Bouton_SL7
        T_SL_cons(0) = Action_SL0
        T_SL_cons(1) = Action_SL1
        T_SL_cons(2) = Action_SL2
        T_SL_cons(3) = Action_SL3
        T_SL_cons(4) = Action_SL4
        T_SL_cons(5) = Action_SL5
        T_SL_cons(6) = Action_SL6
        T_SL_cons(7) = Action_SL7

        T_SL_txt(0) = SL0_txt
        T_SL_txt(1) = SL1_txt
        T_SL_txt(2) = SL2_txt
        T_SL_txt(3) = SL3_txt
        T_SL_txt(4) = SL4_txt
        T_SL_txt(5) = SL5_txt
        T_SL_txt(6) = SL6_txt
        T_SL_txt(7) = SL7_txt
        T_SL(0) = SL0
        T_SL(1) = SL1
        T_SL(2) = SL2
        T_SL(3) = SL3
        T_SL(4) = SL4
        T_SL(5) = SL5
        T_SL(6) = SL6
        T_SL(7) = SL7


        ' These check boxes and labels are created in code and not added to any container here.
        For i = 0 To 7
            T_SL_valeur_B(i) = New CheckBox
            T_SL_valeur_CAL(i) = New Label
            T_SL_valeur_CAL_Boo(i) = New CheckBox
            T_SL_valeur_CAL(i).Text = "Etalonnage du capteur requis"
        Next

        ' Effacer_Voies dereferences every slot 0 to 7, so it must run only after all the arrays above are
        ' filled.
        Call Effacer_Voies()                                                      'Effacement des labels et des cases a cocher

        ' The configuration list comes from Form1.DV_Config_Titre, showing its Id_Config column.
        DV_Configuration.Table = Form1.DS_F1.Config
        DV_Configuration.Sort = "Numero"
        dataview10.Table = Form1.DS_F1.Config
        Log_Form.jeferme = False
        Log_Form.DataGridView2.AllowUserToAddRows = False
        Config_Carte.DataSource = Form1.DV_Config_Titre                                                 'creation de la combobox de choix des configurations
        Config_Carte.DisplayMember = "Id_Config"

    End Sub

    ''' <summary>
    ''' Returns all eight channels of each kind to their hidden, uncalibrated starting state. It is
    ''' called at start-up and on detach.
    ''' </summary>
    Private Sub Effacer_Voies()
        Dim i As Integer

        For i = 0 To 7                                                                'Effacement des libelles d'entrees analogiques et des cases a cocher
            T_EA_txt(i).Hide()
            T_EA(i).Hide()
            T_EA_UA(i).Hide()
            T_EL_txt(i).Hide()

            ' The Boolean is converted to the text "False". The label is hidden at this point.
            T_EL_txt(i).Text = False
            T_EL(i).Hide()
            T_EL_valeur_B(i).BackColor = Color.FromArgb(240, 255, 230)
            ' This reset value decides which branch charge_config_EL takes for each input.
            T_EL_valeur_B(i).Text = "ETALON"
            T_SL_txt(i).Hide()
            T_SL_txt(i).Text = False
            T_SL(i).Hide()


        Next i


    End Sub

    ''' <summary>
    ''' The four la1018 connection handlers, one for each event of the board's link.
    ''' </summary>
    Private Sub la1018_ServerConnect(ByVal sender As Object, ByVal e As ServerConnectEventArgs) Handles la1018.ServerConnect            'ajout du serveur a la form 

        ' Attach reads this flag to decide whether to clear Form1.Heure_Connexion.
        Me.la1018_reseau = True
        Me.statutserveur.BackColor = Color.Green
        serveur = True

    End Sub

    ''' <summary>
    ''' Losing the server closes and disposes the whole form, not just the board link.
    ''' </summary>
    Private Sub la1018_ServerDisconnect(ByVal sender As Object, ByVal e As ServerDisconnectEventArgs) Handles la1018.ServerDisconnect
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub la1018_Attach(ByVal sender As Object, ByVal e As AttachEventArgs) Handles la1018.Attach      'detection de la platine d'interface

        Me.TxtStatut.Text = Me.msgboxL(2)                         ' interface connecté  
        Me.TxtStatut.BackColor = Color.Green
        ' Trimmed so the serial number can be used in the datatable filter.
        Me.Aff_Num_serie.Text = Trim(la1018.SerialNumber)          'Récupération du numéro de série pour test dans le filtre datatable
        Me.nom.Text = la1018.Name

        Me.btn_Clients.Visible = False

        If la1018_reseau = True Then Form1.Heure_Connexion = Nothing        'Heure de connexion de la platine

        ' Affecter_Carte runs after the status labels are filled and before the connect box is ticked.
        Call Affecter_Carte()                                                          'appel de la procedure d'affectation du module au formulaire et affectation des index aux entrees sorties
        Me.interface1_connectee.Checked = True
        ' The log line is the message text followed by the serial number shown above.
        Form1.ecrire_fichier(Me.msgboxL(4) & Me.Aff_Num_serie.Text, Me.msgboxL(36))
    End Sub

    Private Sub la1018_Detach(ByVal sender As Object, ByVal e As DetachEventArgs) Handles la1018.Detach      'deconnexion de la platine
        Me.interface1_connectee.Checked = False
        ' Clears labels and check boxes before the status texts are set to disconnected.
        Call Effacer_Voies()                         'effacement des labels et des cases a cocher
        Me.nom.Text = Me.msgboxL(3)
        Me.TxtStatut.Text = Me.msgboxL(1)                          'interface non connecté 
        Me.TxtStatut.BackColor = Color.Red
        Me.Aff_Num_serie.Text = "inconnu"
        Me.btn_Clients.Visible = True
        ' Running processes stop automatically when the board is detached.
        Me.Timer1.Stop()                                          'arret automatique des process en cours en cas de deconnexion

    End Sub

#End Region

End Class
