''' <summary>
''' Runs a motor and valve sequence on interface windows found by card serial number, using up to
''' ten slots. Loading reads the XML configuration into DS_Automate, or writes a default one first.
''' Each row becomes a Conf_active entry with a hidden label that holds its value, and output rows
''' also get a hidden checkbox. Once the form is shown, Ordre_S walks slots 1 to 10 on the
''' Sequenceur timer. For each slot it connects the configured card and waits until its window is
''' open. It then binds the motor readings to slot 1, binds each valve to its own slot, and enables
''' Run. Run drives Demarrage_Moteur on Cycle0 until the motor current drops below its threshold,
''' then Temps_frappe on Cycle1 opens and shuts the valves in turn, with each wait timed by Tempo1
''' through the shared Tempo_Cours and Tempo_Termine flags.
''' </summary>
Public Class Automate

    '   Structure d'automate
    Structure Parametre_Automate ' configuration_active  
        ''' <summary>
        ''' One entry per row of the Automate table, kept in Conf_active under its Nom_Parametre;
        ''' Num_Interface is a string but is used as an index into [Interface].
        ''' </summary>
        Dim Id_Automate As String       ' 0 
        Dim Nom As String       ' 1
        Dim Libelle As String       ' 2
        Dim Num_Interface As String       ' 3
        Dim interacteur As String       ' 4
        ''' <summary>
        ''' Hidden label bound to the row's Val_Num, so its Text is both the stored value and, for
        ''' Valve rows, the output index given to SL_Action and T_SL_valeur_CAL_Boo.
        ''' </summary>
        Dim Objet As System.Windows.Forms.Label        ' 5
        Dim cmd As String       ' 6
        Dim Nom_cmd As String        ' 7
        ''' <summary>
        ''' Hidden checkbox whose Checked follows the output's state once Mise_En_Place_Liaisons
        ''' binds it; Tempo reads it to decide whether to act.
        ''' </summary>
        Dim Etat_Sortie As Windows.Forms.CheckBox      ' 8   
    End Structure

    '   Variables de design
    Public Fichier_Automate As String = IO.Path.Combine(Form1.Chemin_Config, My.Settings.Fichier_Automate)

    '   Variables de style
    Private WithEvents unform As Interface1
    ''' <summary>
    ''' Filled by démarrée for slots 1 to 10 only, so index 0 is never assigned here.
    ''' </summary>
    Dim [Interface]() As Interface1 = New Interface1(10) {}
    Dim Num_Serie(10) As String
    Dim StatutInter(10) As Label
    ''' <summary>
    ''' Set by démarrée once a slot's window is found; Quitter_Click only releases slots marked
    ''' here.
    ''' </summary>
    Dim Interface_démarrage(10) As Boolean
    ''' <summary>
    ''' Next slot for Ordre_S to handle; once it passes 10 the startup scan is over.
    ''' </summary>
    Dim Ordre_Démarrage As Short = 1
    ''' <summary>
    ''' Phase within a slot: 1 asks for the connection, 2 waits for the window.
    ''' </summary>
    Dim Ordre_Sub As Short = 1
    ''' <summary>
    ''' Stays False while Chargement_Configuration sets the picker and spinner values, so the
    ''' ValueChanged handlers don't write the file during loading.
    ''' </summary>
    Dim change_de_valeur As Boolean = False

    '   Variables de Gestion
    Public Conf_active As New SortedList(Of String, Parametre_Automate)
    ''' <summary>
    ''' Scratch value filled per row. Because it is a Structure, each Conf_active.Add stores its own
    ''' copy, and new Label and CheckBox objects are made each time, so entries don't share
    ''' controls.
    ''' </summary>
    Dim temp As Parametre_Automate
    Public DV As New DataView

    '**********************************************************************************************************
    '*********************     PROCEDURES DE LOAD     *********************************************************
    Private Sub Automate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Configuration du timer de fin de session
        versionbeta.Interval = 1800000
        ' 1,800,000 ms is 30 minutes; versionbeta_tick then stops the cycles and closes the form.
        versionbeta.Start()
        ' While this is True, touching a control from a thread other than the one that created it
        ' throws InvalidOperationException.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = True
        ' Runs in Load, before Shown, because Ordre_S reads Num_Serie, which this fills.
        Affected_variables()
    End Sub
    Private Sub Automate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Starts the startup scan; Sequenceur_Tick calls Ordre_S again every 100 ms until the scan
        ' stops the timer.
        Ordre_S()
    End Sub
    ' Listing des automates au démarage. 
    Private Sub Ordre_S()
        ' Example: with only Num_Serie(1) set, slot 1 goes through both phases, and slots 2 to 10
        ' are each skipped on one tick. On the next tick Ordre_Démarrage is 11, so the scan ends
        ' and slot 1's bindings are made.
        If Ordre_Démarrage > 10 Then
            Sequenceur.Stop()
            Mise_En_Place_Liaisons(Num_Serie(1), 1)
            run.Enabled = True
        ElseIf Num_Serie(Ordre_Démarrage) = String.Empty Then
            ' Unset slots are Nothing, which VB's = treats as equal to String.Empty, so they are
            ' skipped as well.
            Ordre_Démarrage = Ordre_Démarrage + 1
            Sequenceur.Interval = 100
            Sequenceur.Start()
        Else
            ' The two If blocks are separate. After phase 1 sets Ordre_Sub to 2, the same call
            ' goes straight on to its first check for the window.
            If Ordre_Sub = 1 Then
                Temporisation_Demarrage(Num_Serie(Ordre_Démarrage), Ordre_Démarrage)
                Ordre_Sub = Ordre_Sub + 1
                Sequenceur.Interval = 100
                Sequenceur.Start()
                Me.Focus()
            End If
            If Ordre_Sub = 2 Then 'Attente du lancement de Démarrage.
                ' Until the window appears, Ordre_Sub stays 2 and the timer retries every 100 ms
                ' without asking to connect again.
                If (démarrée(Num_Serie(Ordre_Démarrage), Ordre_Démarrage)) Then
                    Statement_Connection_Statut(Num_Serie(Ordre_Démarrage), Ordre_Démarrage)
                    Ordre_Sub = 1
                    Ordre_Démarrage = Ordre_Démarrage + 1
                End If

                Sequenceur.Interval = 100
                Sequenceur.Start()
            End If
        End If
    End Sub

    ' Affectations des variables de gestion. 
    Private Sub Affected_variables()
        If Not IO.File.Exists(Fichier_Automate) Then

            DV.Table = DS_Automate.Automate
            DS_Automate.Clear()
            Init_par_defaut()
        Else
            DS_Automate.ReadXml(Fichier_Automate)
        End If
        ' Runs on both branches. When the file was missing, the defaults were just added by
        ' Init_par_defaut.
        Chargement_Configuration()
        DV.Table = DS_Automate.Automate
        DV.Sort = "Nom_Parametre"

        ' Num_Serie is only filled by Chargement_Configuration, so these lines must follow it.
        Num_Inter1.Text = Num_Serie(1)
        Num_Inter2.Text = Num_Serie(2)
        Num_Inter3.Text = Num_Serie(3)
        ' Only slots 1 to 3 get a status label, matching the three serial boxes above.
        StatutInter(1) = Status_Inter1
        StatutInter(2) = Status_Inter2
        StatutInter(3) = Status_Inter3

    End Sub

    ' Demarrage de l'acquisition. ( 1 intruction par Automate ) 

    Private Sub Temporisation_Demarrage(ByVal num_de_serie As String, ByVal Numero_Ordre_Interface As Short)
        ' Does nothing if the slot's window is already open, since démarrée has then already
        ' linked it.
        If Not démarrée(num_de_serie, Numero_Ordre_Interface) Then
            If liste_carte(num_de_serie) Then

                ' Reached only after liste_carte matched the serial, so the key lookup is expected
                ' to find the row.
                If Not Form1.DS_F1.Carte.FindByNum_serie(num_de_serie).IsNull("Num_serie") Then
                    ' Form1.Connecter_carte is called with the serial as its sender; démarrée then
                    ' looks for a matching open window on each Sequenceur tick.
                    Form1.Connecter_carte(Form1.DS_F1.Carte.FindByNum_serie(num_de_serie).Item("Num_serie"), System.EventArgs.Empty)

                Else
                    MsgBox("Temporisation faux")
                    Sequenceur.Stop()
                End If
            Else
                ' Stopping Sequenceur ends the startup scan here, so later slots are not handled
                ' and Run stays disabled.
                Sequenceur.Stop()
                Me.Controls("Status_Inter" + Numero_Ordre_Interface.ToString).Text = "Inconnue"
                Me.Controls("Status_Inter" + Numero_Ordre_Interface.ToString).BackColor = Color.Red
                MsgBox("l'automate " + Numero_Ordre_Interface.ToString + " de nom :" + num_de_serie + " n'est pas un automate connu de cet ordinateur")

            End If
        End If
    End Sub
    Private Sub Statement_Connection_Statut(ByVal num_de_serie As String, ByVal Numero_Ordre_Interface As Short)
        ' Mirrors the interface's TxtStatut text and colours on this form. It runs once per slot
        ' because Ordre_S moves to the next slot right after, and binding the same property twice
        ' would throw.
        StatutInter(Numero_Ordre_Interface).DataBindings.Add(New Binding("Text", [Interface](Numero_Ordre_Interface).TxtStatut, "Text"))
        StatutInter(Numero_Ordre_Interface).DataBindings.Add(New Binding("ForeColor", [Interface](Numero_Ordre_Interface).TxtStatut, "ForeColor"))
        StatutInter(Numero_Ordre_Interface).DataBindings.Add(New Binding("BackColor", [Interface](Numero_Ordre_Interface).TxtStatut, "BackColor"))
    End Sub
    Private Sub Mise_En_Place_Liaisons(ByVal num_de_serie As String, ByVal Numero_Ordre_Interface As Short)
        ' Mise en place des liaisons.
        Label1.DataBindings.Clear()
        ' Each Clear before Add lets these bindings be remade without a duplicate-binding
        ' exception.
        Label1.DataBindings.Add(New Binding("Visible", [Interface](Numero_Ordre_Interface).EL3, "Visible"))
        Label2.DataBindings.Clear()
        Label2.DataBindings.Add(New Binding("Text", [Interface](Numero_Ordre_Interface).T_EA_txt(0), "Text"))
        Current_Motor.DataBindings.Clear()
        ' Current_Motor's text, fed by T_EA(0), is what Demarrage_Moteur compares with the current
        ' threshold.
        Current_Motor.DataBindings.Add(New Binding("Text", [Interface](Numero_Ordre_Interface).T_EA(0), "Text"))
        Current_Motor_Unit.DataBindings.Clear()
        Current_Motor_Unit.DataBindings.Add(New Binding("Text", [Interface](Numero_Ordre_Interface).T_EA_UA(0), "Text"))

        Interface_démarrage(Numero_Ordre_Interface) = True

        For Each ee As KeyValuePair(Of String, Parametre_Automate) In Conf_active
            ' Only Valve rows have an output. The index into T_SL_valeur_CAL_Boo is the row's
            ' Objet.Text, for example 2 for Close_Valve with the defaults.
            If Conf_active(ee.Key).interacteur = "Valve" Then
                Controls(Conf_active(ee.Key).Nom_cmd).DataBindings.Clear()
                ' Both the _cmd label and the hidden checkbox follow the output given by
                ' Objet.Text on the interface chosen by Num_Interface.
                Controls(Conf_active(ee.Key).Nom_cmd).DataBindings.Add(New Binding("Visible", [Interface](Conf_active(ee.Key).Num_Interface).T_SL_valeur_CAL_Boo(Conf_active(ee.Key).Objet.Text), "Checked"))
                Conf_active(ee.Key).Etat_Sortie.DataBindings.Clear()
                Conf_active(ee.Key).Etat_Sortie.DataBindings.Add(New Binding("Checked", [Interface](Conf_active(ee.Key).Num_Interface).T_SL_valeur_CAL_Boo(Conf_active(ee.Key).Objet.Text), "Checked"))
            End If
        Next ee
        ' Switches these outputs off at the start, because Tempo only calls SL_Action for an
        ' output whose checkbox shows it on.
        Tempo("Main_Motor", False)
        Tempo("Shoot_Valve", False)
        Tempo("Close_Valve", False)
        Tempo("Prime_Valve", False)
        Tempo("Feedstock_Valve", False)

    End Sub
    ''' <summary>
    ''' Scans Form1's Carte table row by row; an empty table gives False.
    ''' </summary>
    Function liste_carte(ByVal num_de_serie As String) As Boolean
        '----------------------------------------------------------------------------------
        ' Renvoie vrai si le numéro de série spécifié est celui d'une carte présente sur le poste de travail
        '----------------------------------------------------------------------------------
        For Each item As DataRow In Form1.DS_F1.Carte
            If num_de_serie = item("Num_serie") Then

                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Looks through Form1's open interface windows for one whose serial box or title matches. On a
    ''' match it claims that window for the slot and returns True.
    ''' </summary>
    Function démarrée(ByVal num_de_serie As String, ByVal Numero_Ordre_Interface As Short) As Boolean
        For Each F As Form In Form1.LesFenetres.GetValueList
            ' Or evaluates both sides here; the title form it accepts is NumSerie followed by the
            ' serial.
            If num_de_serie = Form1.LesFenetres(F.Name).Aff_Num_serie.Text Or "NumSerie" + num_de_serie.ToString = Form1.LesFenetres(F.Name).Text Then
                [Interface](Numero_Ordre_Interface) = Form1.LesFenetres(F.Name)
                ' Marks the window as driven by this form; Quitter_Click sets it back to False.
                [Interface](Numero_Ordre_Interface).automate = True
                ' The interface form cannot be closed while this form uses it. Quitter_Click
                ' enables it again.
                [Interface](Numero_Ordre_Interface).Quitter.Enabled = False
                Interface_démarrage(Numero_Ordre_Interface) = True
                Return True
            End If
        Next
        Return False
    End Function
    '*********************    FIN PROCEDURES DE LOAD    **********************************************************
    '**********************************************************************************************************

    '**********************************************************************************************************
    '*********************     PROCEDURES DES BOUTONS   ***********************************************************
    Private Sub Valve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Main_Motor.Click, Shoot_Valve.Click, Close_Valve.Click, Prime_Valve.Click, Feedstock_Valve.Click
        ' The clicked button's Name is the Conf_active key, so each button must share its name
        ' with a configuration row.
        If Not Conf_active.ContainsKey(sender.name().ToString()) Then
            MsgBox("Pas de key  " + sender.name().ToString)
            Exit Sub
        End If
        ' Unlike Tempo, this calls SL_Action without checking Etat_Sortie, so each click acts on
        ' the output whatever its state.
        [Interface](Conf_active(sender.name().ToString()).Num_Interface).SL_Action(Conf_active(sender.name().ToString()).Objet.Text)
    End Sub
    Private Sub top_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles au_top.Click
        If Not TopMost Then
            TopMost = True
            au_top.BackColor = Color.GreenYellow
        Else
            TopMost = False
            au_top.BackColor = Color.Silver
        End If
    End Sub
    Private Sub Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Config.Click
        Auto_Config.ShowDialog()
    End Sub
    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quitter.Click
        Dim k As Short
        ' Only slots 1 to 3 are released here.
        For k = 1 To 3 Step 1
            ' And evaluates both sides. A NullReferenceException from a slot whose [Interface]
            ' entry is Nothing is caught and ignored, so closing goes on.
            If Not Num_Serie(k) = String.Empty And Interface_démarrage(k) Then
                Try
                    [Interface](k).Quitter.Enabled = True
                    [Interface](k).automate = False
                Catch X As NullReferenceException

                End Try
            End If
        Next k
        Me.Close()
    End Sub
    Private Sub Chargement_Configuration()

        Dim item As DataRow
        ' Builds one entry per row in table order; Temporisation and Carte rows must name an
        ' existing control on this form.
        For Each item In DS_Automate.Automate.Rows

            temp.Id_Automate = item("Id_Automate").ToString
            temp.Nom = item("Nom_Parametre").ToString
            temp.Libelle = item("Lib_Parametre").ToString
            temp.Num_Interface = item("Num_Interface").ToString
            temp.interacteur = item("Type_Data").ToString
            temp.Objet = New Windows.Forms.Label()
            ' Added to Controls so the hidden label gets a binding context and its data binding
            ' works.
            Me.Controls.Add(temp.Objet)
            temp.Objet.Visible = False

            temp.Objet.Text = item("Val_Num").ToString
            temp.cmd = item("Val_Text").ToString
            ' For example, Shoot_Valve gives Shoot_Valve_cmd. Mise_En_Place_Liaisons binds that label's
            ' Visible to the output state.
            temp.Nom_cmd = item("Nom_Parametre").ToString + "_cmd"
            temp.Etat_Sortie = New Windows.Forms.CheckBox()
            Me.Controls.Add(temp.Etat_Sortie)
            temp.Etat_Sortie.Visible = False

            ' SortedList.Add throws on a duplicate key, so each Nom_Parametre value in the XML must be
            ' unique.
            Conf_active.Add(item("Nom_Parametre").ToString, temp)

            ' Ties the hidden label to the row's Val_Num column with OnPropertyChanged, so values
            ' set by Equal_state reach the dataset before WriteXml.
            Conf_active(item("Nom_Parametre").ToString).Objet.DataBindings.Add(New Binding("Text", item, "Val_Num", True, DataSourceUpdateMode.OnPropertyChanged))

            If item("Type_Data").ToString = "Temporisation" Then
                ' Setting the picker's Text from seconds (for example 20 gives 00:00:20) raises
                ' ValueChanged, but change_de_valeur is still False, so Equal_state ignores it.
                Me.Controls(item("Nom_Parametre")).Text = TimeSpan.FromSeconds(Conf_active(item("Nom_Parametre")).Objet.Text).ToString
            End If
            If item("Type_Data").ToString = "Numéro de série" Then
                ' Num_Interface is used as the slot index, so it must convert to a number from 0 to 10.
                Num_Serie(item("Num_Interface").ToString) = item("Val_Num").ToString
            End If
            If item("Type_Data").ToString = "Carte" Then
                ' Val_Num is converted to the NumericUpDown's Value, for example 25 for the
                ' default threshold.
                Me.Controls(item("Nom_Parametre")).Value = Conf_active(item("Nom_Parametre")).Objet.Text
            End If
        Next
        ' From here on, picker and spinner edits are saved.
        change_de_valeur = True
    End Sub
    Private Sub Init_par_defaut()

        DS_Automate.Clear()

        ' The names here must match control names on this form, because Chargement_Configuration and
        ' the handlers look up Controls and Conf_active by them.
        DS_Automate.Automate.Rows.Add("Maître", "Nom_Automate", "Automate", String.Empty, String.Empty, String.Empty, "etat")
        ' Rows.Add fills columns by position, so reordering the typed table's columns would shift
        ' these values.
        DS_Automate.Automate.Rows.Add("Maître", "Main_Motor", "Main Motor", "1", "Valve", "0", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Main_Motor_seuil_de_déclenchement_I", "Main_Motor_unite", "1", "Tension", "0", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Main_Motor_Current_Threshold", "Main_Motor_seuil", String.Empty, "Carte", "25", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Shoot_Valve", "Shoot Valve", "1", "Valve", "1", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Shoot_Valve_Delay", "Shoot Valve Delay", String.Empty, "Temporisation", "3", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Delay1_Delay", "Delay 1", String.Empty, "Temporisation", "4", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Close_Valve", "Close Valve", "1", "Valve", "2", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Close_Valve_Delay", "Close Valve Delay", String.Empty, "Temporisation", "5", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Prime_Valve", "Prime Valve", "1", "Valve", "3", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Prime_Valve_Delay", "Prime Valve Delay", String.Empty, "Temporisation", "10", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Feedstock_Valve", "Feedstock Valve", "1", "Valve", "4", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Feedstock_Valve_Delay", "Feedstock Valve Delay", String.Empty, "Temporisation", "20", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Numero_de_serie_Inter1", "Automate_1", "1", "Numéro de série", "000000", "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Inter2", "Automate_2", "2", "Numéro de série", String.Empty, "etat")
        DS_Automate.Automate.Rows.Add("Maître", "Inter3", "Automate_3", "3", "Numéro de série", String.Empty, "etat")

        ' Written before Chargement_Configuration reads the rows, so the next start loads this file
        ' instead of rebuilding it.
        DS_Automate.WriteXml(Fichier_Automate)

    End Sub
    Private Sub Lancement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles run.Click
        Demarrage_Moteur()
    End Sub
    Private Sub Demarrage_Moteur()
        ' Static keeps the step between calls; Cycle0_Tick re-enters this every 100 ms after step
        ' 1.
        Static Temps0 As Short = 1
        Dim Intervalle As Short = 100
        Select Case Temps0

            Case 1
                Tempo("Main_Motor", True)
                Temps0 = Temps0 + 1
                Cycle0.Interval = Intervalle
                Cycle0.Start()

            Case 2
                ' Example: with a threshold of 25, a reading of 30 keeps Cycle0 polling and a
                ' reading of 20 moves on. CDbl throws if the bound text is not a number.
                If CDbl(Current_Motor.Text) < Convert.ToDouble(Main_Motor_Current_Threshold.Value) Then
                    Cycle0.Stop()
                    Cycle0.Interval = Intervalle
                    Temps0 = 1
                    ' The valve sequence's current step runs here directly; later steps come from
                    ' Cycle1_Tick.
                    Temps_frappe()
                    ' After a stop the valve sequence resumes at its step, which Cycle1 drives.
                    Cycle1.Start()
                End If

        End Select
    End Sub
    Private Sub Action_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Emergency_Stop.Click
    End Sub
    Private Sub Shut_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Shut_Down.Click
    End Sub

    Private Sub Temps_frappe()
        ' Static step counter for the valve cycle. Each valve is opened, held for its delay, then
        ' closed, in the order shoot, pause, close, prime, feedstock.
        Static Temps1 As Short = 1
        ' Wait steps don't advance until Tempo_Demarre returns True. A started WinForms Timer
        ' keeps ticking, so Cycle1 polls again 10 ms later.
        Dim Intervalle As Short = 10
        Select Case Temps1

            Case 1
                Tempo("Shoot_Valve", True)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 2
                ' The first call starts the countdown and returns False; a later call returns True
                ' once the countdown has finished.
                If Tempo_Demarre("Shoot_Valve_Delay") Then
                    Temps1 = Temps1 + 1
                    Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                    Cycle1.Start()
                End If

            Case 3
                Tempo("Shoot_Valve", False)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 4
                ' This step is only a pause between closing the shoot valve and opening the close
                ' valve.
                If Tempo_Demarre("Delay1_Delay") Then
                    Temps1 = Temps1 + 1
                    Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                    Cycle1.Start()
                End If

            Case 5
                Tempo("Close_Valve", True)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 6
                If Tempo_Demarre("Close_Valve_Delay") Then
                    Temps1 = Temps1 + 1
                    Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                    Cycle1.Start()
                End If

            Case 7
                Tempo("Close_Valve", False)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 8
                Tempo("Prime_Valve", True)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 9
                If Tempo_Demarre("Prime_Valve_Delay") Then
                    Temps1 = Temps1 + 1
                    Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                    Cycle1.Start()
                End If

            Case 10
                Tempo("Prime_Valve", False)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 11
                Tempo("Feedstock_Valve", True)
                Temps1 = Temps1 + 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

            Case 12
                If Tempo_Demarre("Feedstock_Valve_Delay") Then
                    Temps1 = Temps1 + 1
                    Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                    Cycle1.Start()
                End If

            Case 13
                Tempo("Feedstock_Valve", False)
                Temps1 = Temps1 + 1
                ' Back to step 1, so the cycle repeats from the shoot valve until Commande_Close
                ' or versionbeta_tick stops Cycle1. With the default delays of 3, 4, 5, 10 and 20
                ' s, one round takes at least 42 s.
                Temps1 = 1
                Cycle1.Interval = Intervalle ' Attente du retour au Neutre de la carte. 
                Cycle1.Start()

        End Select

    End Sub
    ''' <summary>
    ''' Drives an output to the wanted state, treating SL_Action as a switch. And binds tighter than
    ''' Or, so the test is Checked Xor state: Checked True with state False calls SL_Action, and
    ''' Checked True with state True does nothing.
    ''' </summary>
    Private Sub Tempo(ByVal sender As String, ByVal state As Boolean)
        If Conf_active(sender).Etat_Sortie.Checked And Not state Or Not Conf_active(sender).Etat_Sortie.Checked And state Then
            [Interface](Conf_active(sender).Num_Interface).SL_Action(Conf_active(sender).Objet.Text)
        End If

    End Sub
    ''' <summary>
    ''' Only one countdown can run at a time, since all of them share the fields below. The label
    ''' shown is the delay name plus _A, for example Shoot_Valve_Delay_A.
    ''' </summary>
    Function Tempo_Demarre(ByVal sender As String) As Boolean
        If Tempo_Cours Then
            If Tempo_Termine Then
                Tempo_Cours = False
                Tempo_Termine = False
                Return True
            End If
        Else
            Deroulement_tempo = sender
            Deroulement_Tempo_label = Deroulement_tempo + "_A"
            Controls(Deroulement_Tempo_label).Text = TimeSpan.FromSeconds(0).ToString
            Controls(Deroulement_Tempo_label).Visible = True
            Debut_Tempo = Date.Now
            Temps_Tempo = Conf_active(Deroulement_tempo).Objet.Text
            Tempo1.Interval = 1000
            Tempo1.Start()
            Tempo_Cours = True
        End If
        Return False
    End Function
    Private Sub Equal_state(ByVal sender As DateTimePicker, ByVal e As System.EventArgs) Handles Shoot_Valve_Delay.ValueChanged, Close_Valve_Delay.ValueChanged, Prime_Valve_Delay.ValueChanged, Feedstock_Valve_Delay.ValueChanged, Delay1_Delay.ValueChanged
        If Not change_de_valeur Then
            Exit Sub
        End If
        ' Example: a picker showing 00:01:30 stores 90. Since only TimeOfDay is read, delays stay
        ' under 24 hours.
        Conf_active(sender.Name).Objet.Text = sender.Value.TimeOfDay.TotalSeconds.ToString

        DS_Automate.AcceptChanges()
        ' Each change rewrites the whole configuration file.
        DS_Automate.WriteXml(Fichier_Automate)
    End Sub
    Private Sub Equal_state_MM(ByVal sender As NumericUpDown, ByVal e As System.EventArgs) Handles Main_Motor_Current_Threshold.ValueChanged
        If Not change_de_valeur Then
            Exit Sub
        End If
        ' Example: a value of 25 is stored as 25, and it follows the same binding and save path as
        ' Equal_state.
        Conf_active(sender.Name).Objet.Text = sender.Value.ToString

        DS_Automate.AcceptChanges()
        DS_Automate.WriteXml(Fichier_Automate)
    End Sub
    Private Sub Commande_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stop1.Click
        ' Stops all three timers before closing the four valves, so no step can reopen one
        ' afterwards. The countdown under way is dropped, so the next Run starts its delay again.
        Cycle0.Stop()
        Cycle1.Stop()
        Tempo1.Stop()
        Tempo_Cours = False
        Tempo_Termine = False
        Tempo("Shoot_Valve", False)
        Tempo("Close_Valve", False)
        Tempo("Prime_Valve", False)
        Tempo("Feedstock_Valve", False)
    End Sub

    '*********************    FIN PROCEDURES DES BOUTONS   ***********************************************************

    Private Sub Sequenceur_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sequenceur.Tick
        ' Each tick re-enters Ordre_S, which restarts Sequenceur until the scan ends.
        Ordre_S()
    End Sub
    Private Sub Cycle1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cycle1.Tick
        Temps_frappe()
    End Sub
    Private Sub Cycle0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cycle0.Tick
        Demarrage_Moteur()
    End Sub

    '   Structure de démarrage de tempo
    Dim Deroulement_tempo As String
    ''' <summary>
    ''' Countdown state that Tempo_Demarre sets and Tempo_decompte reads on Tempo1 ticks;
    ''' Tempo_Termine hands the finish back to the waiting cycle step.
    ''' </summary>
    Dim Deroulement_Tempo_label As String
    Dim Tempo_Cours As Boolean
    Dim Tempo_Termine As Boolean
    Dim Debut_Tempo As Date
    Dim Temps_Tempo As Short

    Public Function Tempo_decompte(ByVal sender As Object, ByVal e As System.EventArgs) As Boolean Handles Tempo1.Tick
        ' Whole seconds since the countdown began, as counted by DateDiff from second boundaries
        ' crossed.
        Dim Temps As Short = DateDiff(DateInterval.Second, Debut_Tempo, Date.Now)
        ' Re-reads the delay on every tick, so an edit made during a countdown applies at once.
        ' Example: with a 3 s delay the label shows 00:00:01 and 00:00:02, then the tick after 3 s
        ' have passed hides it and sets Tempo_Termine.
        If Temps < Conf_active(Deroulement_tempo).Objet.Text Then
            Controls(Deroulement_Tempo_label).Text = TimeSpan.FromSeconds(Temps).ToString
            Tempo1.Interval = 1000
            Tempo1.Start()
        Else
            Tempo1.Stop()
            Controls(Deroulement_Tempo_label).Visible = False
            Tempo_Termine = True
        End If
    End Function
    Private Sub versionbeta_tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles versionbeta.Tick
        ' Stops itself and both cycle timers before the message box, since WinForms timers still
        ' fire while a modal box is open.
        versionbeta.Stop()
        Cycle0.Stop()
        Cycle1.Stop()
        MsgBox("Votre session est devenue obsolète. Assurez vous de redemarrer l'application pour connaitre les nouveautés")
        Me.Close()
    End Sub
End Class
