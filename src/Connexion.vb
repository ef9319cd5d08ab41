''' <summary>
''' A connection dialog that sets the thread's UI culture from Form1's language setting on load,
''' then translates every control's text and tooltip and a table of extra strings from embedded
''' resources. On Shown it hides or shows the remote fields according to local_cnx. The caller reads
''' go_cnx after the dialog closes. Ok sets it True unless a remote IPv4-shaped entry has a port of
''' zero or less, and Annuler sets it False.
''' </summary>
Public Class Connexion
    Public go_cnx As Boolean
    Public local_cnx As Boolean = True

    'Pour traduire
    Private resMgr As System.Resources.ResourceManager
    Private cultFr As System.Globalization.CultureInfo
    Private cultEn As System.Globalization.CultureInfo
    Private cultDe As System.Globalization.CultureInfo
    Private infobulle As ToolTip
    Private trad() As String


    Sub New()
        resMgr = New Resources.ResourceManager("Acquisition.Connexion", Reflection.Assembly.GetExecutingAssembly())
        cultFr = New Globalization.CultureInfo("fr-FR")
        cultEn = New Globalization.CultureInfo("en-US")
        cultDe = New Globalization.CultureInfo("de-DE")
        infobulle = New ToolTip()
        ' Gives 11 slots, indices 0 to 10, which Traduction fills from keys Trad0 to Trad10.
        ReDim trad(10)

        InitializeComponent()
    End Sub

    Private Sub Connexion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any other value falls back to French. The German case compares against the culture code
        ' text, not a language name.
        Select Case My.Forms.Form1.LangueInterface
            Case "English"
                Threading.Thread.CurrentThread.CurrentUICulture = cultEn
            Case "Français"
                Threading.Thread.CurrentThread.CurrentUICulture = cultFr
            Case "de-DE"
                Threading.Thread.CurrentThread.CurrentUICulture = cultDe
            Case Else
                Threading.Thread.CurrentThread.CurrentUICulture = cultFr
        End Select
        ' Must follow the culture switch, because GetString without a culture argument uses the
        ' current UI culture.
        Traduction()
    End Sub

    Private Sub Ok_Click(sender As System.Object, e As System.EventArgs) Handles Ok.Click

        'On save même si pas de changement
        If Not local_cnx Then
            ' On vérifie que la longueur de la saisie correspond à celle d'une IP
            If Len(Me.IP.Text) >= 7 And Len(Me.IP.Text) <= 15 Then
                ' On vérifie que le format est correct
                If Len(Me.IP.Text) - Len(Replace(Me.IP.Text, ".", String.Empty)) = 3 Then
                    If Val(Me.Port.Text) <= 0 Then
                        MsgBox("Please enter a number greater than 0 in the port case")
                        Exit Sub
                    End If

                End If
            End If
        End If

        ' Reached unless the port check above refused the entry; Annuler sets it False.
        go_cnx = True

        Close()
    End Sub

    Private Sub Annuler_Click(sender As System.Object, e As System.EventArgs) Handles Annuler.Click
        go_cnx = False
        Close()
    End Sub

    Private Sub Connexion_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        If local_cnx Then
            IP.Visible = False
            mdp.Visible = False
            Port.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            Label4.Visible = False
            ' trad was filled by Traduction during Load, which runs before Shown.
            Me.Text = trad(1)
        Else
            IP.Visible = True
            mdp.Visible = True
            Port.Visible = True
            Label1.Visible = True
            Label2.Visible = True
            Label4.Visible = True
            Me.Text = trad(2)
        End If
    End Sub

    Public Sub Traduction()
        Me.Text = resMgr.GetString("Connexion")
        'On traduit dans la langue voulue ce qui est dans le designer
        Dim ctl As Control
        ' Controls holds only direct children of the form, so controls inside containers are not
        ' translated here.
        For Each ctl In Controls
            ctl.Text = resMgr.GetString(ctl.Name & ".Text")
            infobulle.SetToolTip(ctl, resMgr.GetString(ctl.Name & ".ToolTip"))
        Next

        Dim i As Integer = 0
        For i = 0 To trad.Length - 1
            trad(i) = resMgr.GetString("Trad" & i.ToString)
        Next
    End Sub
End Class
