' Outils des tests : un fil d'interface unique où tournent toutes les fenêtres du programme (les
' instances par défaut de My.Forms sont propres à chaque fil), la réponse automatique aux boîtes de
' dialogue modales et les dossiers de travail.
Imports System.Reflection
Imports System.Threading

' Les tests partagent un seul fil d'interface : ils ne tournent pas en parallèle, sinon l'attente
' d'un test exécuterait le corps d'un autre.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public NotInheritable Class Ui

    Private Shared Contexte As SynchronizationContext
    Private Shared ReadOnly Verrou As New Object
    Private Shared WithEvents Veilleur As System.Windows.Forms.Timer

    ''' <summary>Textes des boîtes de message et des questions vues depuis le dernier Effacer.</summary>
    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>Réponses aux boîtes suivantes : texte pour une question, "Cancel" pour annuler.</summary>
    Public Shared ReadOnly Reponses As New Queue(Of String)
    ''' <summary>Actions à mener sur une fenêtre modale du programme, par nom de type.</summary>
    Public Shared ReadOnly Dialogues As New Dictionary(Of String, Action(Of Form))
    Private Shared ReadOnly Ouvertes As New Dictionary(Of Form, Date)
    Private Shared ReadOnly Erreurs As New List(Of Exception)

    Public Shared Sub Effacer()
        Messages.Clear()
        Reponses.Clear()
        Dialogues.Clear()
    End Sub

    ''' <summary>Exécute l'action sur le fil d'interface et en rend l'exception.</summary>
    Public Shared Sub Executer(ByVal action As Action)
        Demarrer()
        Dim erreur As Exception = Nothing
        Contexte.Send(Sub()
                          Try
                              action()
                          Catch ex As Exception
                              erreur = ex
                          End Try
                      End Sub, Nothing)
        If erreur Is Nothing AndAlso Erreurs.Count > 0 Then erreur = Erreurs(0)
        Erreurs.Clear()
        If erreur IsNot Nothing Then Throw New Exception(erreur.GetType().Name & ": " & erreur.Message & vbCrLf & erreur.StackTrace, erreur)
    End Sub

    ''' <summary>Laisse passer les messages du fil jusqu'à la condition, au plus le délai.</summary>
    Public Shared Function Attendre(ByVal condition As Func(Of Boolean), Optional ByVal millisecondes As Integer = 5000) As Boolean
        Dim fin As Date = Now.AddMilliseconds(millisecondes)
        While Now < fin
            If condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    Private Shared Sub Demarrer()
        SyncLock Verrou
            If Contexte IsNot Nothing Then Return
            Dim pret As New ManualResetEvent(False)
            Dim fil As New Thread(Sub()
                                      Contexte = New WindowsFormsSynchronizationContext()
                                      SynchronizationContext.SetSynchronizationContext(Contexte)
                                      Veilleur = New System.Windows.Forms.Timer With {.Interval = 50}
                                      Veilleur.Start()
                                      pret.Set()
                                      Application.Run()
                                  End Sub)
            fil.IsBackground = True
            fil.SetApartmentState(ApartmentState.STA)
            fil.Start()
            pret.WaitOne()
        End SyncLock
    End Sub

    Private Shared Sub Veilleur_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Veilleur.Tick
        Dim fenetres As New List(Of Form)
        For Each f As Form In Application.OpenForms
            fenetres.Add(f)
        Next
        For Each f As Form In fenetres
            ' Mono's finalizer of a form that a dialog left owned throws on the finalizer thread:
            ' the forms of the tests are not finalized.
            GC.SuppressFinalize(f)
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim nom As String = f.GetType().Name
            If nom = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(Reponses.Count > 0 AndAlso Reponses.Peek() = "Cancel", DialogResult.Cancel, DialogResult.OK)
                If Reponses.Count > 0 Then Reponses.Dequeue()
            ElseIf f.GetType() Is GetType(Form) Then
                ' La question de Microsoft.VisualBasic.InputBox : un texte, OK et Cancel.
                For Each c As Control In f.Controls
                    If TypeOf c Is Label Then Messages.Add(c.Text)
                Next
                Dim reponse As String = If(Reponses.Count > 0, Reponses.Dequeue(), Nothing)
                For Each c As Control In f.Controls
                    If TypeOf c Is TextBox AndAlso reponse IsNot Nothing Then c.Text = reponse
                Next
                f.DialogResult = If(reponse = "Cancel", DialogResult.Cancel, DialogResult.OK)
            ElseIf Dialogues.ContainsKey(nom) Then
                Dim action As Action(Of Form) = Dialogues(nom)
                Dialogues.Remove(nom)
                ' Lancée hors du Tick, pour que les boîtes que l'action ouvre soient fermées à leur tour.
                Contexte.Post(Sub(etat)
                                  Try
                                      action(f)
                                  Catch ex As Exception
                                      Erreurs.Add(ex)
                                  End Try
                              End Sub, Nothing)
            ElseIf Not Ouvertes.ContainsKey(f) Then
                Ouvertes(f) = Now
            ElseIf Now > Ouvertes(f).AddSeconds(10) Then
                ' Une fenêtre modale que le test n'attendait pas : elle est fermée pour que les tests
                ' ne restent pas bloqués, et nommée dans les messages.
                Messages.Add("Fenêtre modale restée ouverte : " & nom)
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>
    ''' La prochaine boîte de choix de fichiers du dialogue donné rend ces fichiers, comme si
    ''' l'utilisateur les avait choisis.
    ''' </summary>
    Public Shared Sub Choisir_fichiers(ByVal dialogue As FileDialog, ParamArray ByVal fichiers() As String)
        Dialogues("DialogForm") = Sub(f As Form)
                                      GetType(FileDialog).GetField("fileNames", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(dialogue, fichiers)
                                      f.DialogResult = DialogResult.OK
                                  End Sub
    End Sub

    ''' <summary>Appelle une méthode non publique d'un objet (un gestionnaire d'événement, OnLoad).</summary>
    Public Shared Function Appeler(ByVal objet As Object, ByVal methode As String, ParamArray ByVal arguments() As Object) As Object
        Dim t As Type = objet.GetType()
        While t IsNot Nothing
            For Each m As MethodInfo In t.GetMethods(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                If m.Name = methode AndAlso m.GetParameters().Length = arguments.Length Then Return m.Invoke(objet, arguments)
            Next
            t = t.BaseType
        End While
        Throw New MissingMethodException(objet.GetType().Name, methode)
    End Function
End Class

''' <summary>Un dossier de travail neuf par test, et le fichier des cartes simulées.</summary>
Public NotInheritable Class Dossier
    Public Shared Function Nouveau() As String
        Dim chemin As String = Path.Combine(Path.GetTempPath(), "acquisition_tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(chemin)
        Return chemin
    End Function

    ''' <summary>Écrit le fichier des cartes et le nomme dans PHIDGET_BOARDS.</summary>
    Public Shared Sub Cartes(ByVal dossier As String, ParamArray ByVal lignes() As String)
        Dim fichier As String = Path.Combine(dossier, "cartes.txt")
        File.WriteAllLines(fichier, lignes)
        Environment.SetEnvironmentVariable("PHIDGET_BOARDS", fichier)
    End Sub
End Class

''' <summary>
''' Le programme tel que le démarre son cadre d'application : l'instance par défaut de Form1, chargée
''' (Load), sans passer par Shown où la vérification d'installation arrête le programme.
''' </summary>
Public NotInheritable Class Programme
    Public Shared Function Demarrer(ByVal dossier As String) As Form1
        Arreter()
        Dim f As Form1 = Global.Acquisition.My.MyProject.Forms.Form1
        f.Chemin_Config = dossier
        f.Chemin_Log = dossier
        f.Chemin_Aide = dossier
        Dim fenetre As IntPtr = f.Handle
        Ui.Appeler(f, "OnLoad", EventArgs.Empty)
        Return f
    End Function

    ''' <summary>Ferme toutes les fenêtres sans le chemin d'arrêt du programme.</summary>
    Public Shared Sub Arreter()
        Dim fenetres As New List(Of Form)
        For Each f As Form In Application.OpenForms
            fenetres.Add(f)
        Next
        For Each f As Form In fenetres
            If TypeOf f Is Interface1 Then f.Close()
            f.Dispose()
        Next
        Global.Acquisition.My.MyProject.Forms.Form1 = Nothing
        Ui.Effacer()
    End Sub
End Class

''' <summary>
''' Un serveur SMTP minimal sur 127.0.0.1, port 25 (celui que SmtpClient prend sans réglage) : il
''' accepte les messages et garde leur texte.
''' </summary>
Public NotInheritable Class Serveur_SMTP
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Ecoute As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 25)

    Public Sub New()
        Ecoute.Start()
        Dim fil As New Thread(AddressOf Servir)
        fil.IsBackground = True
        fil.Start()
    End Sub

    Private Sub Servir()
        Try
            While True
                Using client As Net.Sockets.TcpClient = Ecoute.AcceptTcpClient()
                    Dim flux As Net.Sockets.NetworkStream = client.GetStream()
                    Dim lecteur As New StreamReader(flux)
                    Dim ecrivain As New StreamWriter(flux) With {.AutoFlush = True, .NewLine = vbCrLf}
                    ecrivain.WriteLine("220 localhost")
                    Dim texte As New Text.StringBuilder
                    Dim ligne As String = lecteur.ReadLine()
                    While ligne IsNot Nothing
                        If ligne.ToUpper().StartsWith("DATA") Then
                            ecrivain.WriteLine("354 suite")
                            ligne = lecteur.ReadLine()
                            While ligne <> "."
                                texte.AppendLine(ligne)
                                ligne = lecteur.ReadLine()
                            End While
                            SyncLock Messages
                                Messages.Add(texte.ToString())
                            End SyncLock
                            ecrivain.WriteLine("250 ok")
                        ElseIf ligne.ToUpper().StartsWith("QUIT") Then
                            ecrivain.WriteLine("221 fin")
                            Exit While
                        Else
                            ecrivain.WriteLine("250 ok")
                        End If
                        ligne = lecteur.ReadLine()
                    End While
                End Using
            End While
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ecoute.Stop()
    End Sub
End Class
