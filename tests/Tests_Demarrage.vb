''' <summary>
''' Check start-up persistence: Programme.Demarrer on a fresh folder must write
''' Acquisition_Config.xml with default settings, a later start must read back what the file holds,
''' and a file lacking a setting must be recreated. Programme.Arreter closes each run before the
''' file is edited and the program started again.
''' </summary>
Public Class Tests_Demarrage

    <Fact>
    Public Sub Le_premier_demarrage_ecrit_la_configuration_par_defaut_et_le_suivant_la_relit()
        Ui.Executer(Sub()
                        Dim dossier As String = Acquisition.Tests.Dossier.Nouveau()
                        Dim f As Form1 = Programme.Demarrer(dossier)
                        Dim fichier As String = Path.Combine(dossier, "Acquisition_Config.xml")
                        Assert.True(File.Exists(fichier))
                        ' 100 Config rows and a Delai_Arret_Urgence of 40 are the defaults written
                        ' on first start.
                        Assert.Equal(100, f.DS_F1.Config.Count)
                        Assert.Equal("40", f.Delai_Arret_Urgence)
                        Programme.Arreter()

                        Dim lu As New Dataset1
                        lu.ReadXml(fichier)
                        ' A card added straight into the file, not through the program, must be
                        ' present after the restart while the Config count stays at 100.
                        lu.Carte.AddCarteRow("4242", "INI", False, "True", "", "", "")
                        lu.WriteXml(fichier)

                        Dim g As Form1 = Programme.Demarrer(dossier)
                        Assert.NotNull(g.DS_F1.Carte.FindByNum_serie("4242"))
                        Assert.Equal(100, g.DS_F1.Config.Count)
                        Programme.Arreter()

                        ' Un réglage manquant : le fichier est recréé et les réglages relus.
                        lu = New Dataset1
                        lu.ReadXml(fichier)
                        lu.Appli_Config.Rows.Find("Maj_BD").Delete()
                        lu.WriteXml(fichier)
                        Dim h As Form1 = Programme.Demarrer(dossier)
                        Assert.Contains("Il y a eu un problemes , le fichier de paramétrage va être recréer", Ui.Messages)
                        ' Defaults after the rebuild: Maj_bd is Thermocouple_3 with step 10, and
                        ' ToolStripMenuItem31 holds two entries.
                        Assert.Equal("Thermocouple_3", h.Maj_bd)
                        Assert.Equal("10", h.Maj_bd_Pas)
                        Assert.Equal(2, h.ToolStripMenuItem31.DropDownItems.Count)
                        Programme.Arreter()
                    End Sub)
    End Sub

End Class
