Option Strict Off
Option Explicit On
Partial Friend Class FormA
    Inherits System.Windows.Forms.Form

    ' Le sac complet : les 91 lettres (NBJETONTOTAL) que montre Form2 (Lettres restantes).
    Const SACCOMPLET As String = "AAAAAAAABCCDDDEEEEEEEEEEEEEEFGHIIIIIIIIIJKLLLLMMNNNNNNOOOOOPPQRRRRRRSSSSSSSTTTTTTUUUUUVWXYZ"
    Const VOYELLES As String = "AEIOU?"

    ''' <summary>
    ''' Remet le jeu à zéro avant une partie (partie = True) ou avant le chargement d'une partie.
    ''' Les lettres déjà tirées retournent dans le sac et dans la vue de Form2.
    ''' </summary>
    Public Sub initialisation(ByVal partie As Boolean)
        Dim i As Short
        Dim nom As String
        Randomize()
        Array.Clear(B, 0, B.Length)
        Array.Clear(A, 0, A.Length)
        Array.Clear(V, 0, V.Length)
        Array.Clear(BCOURANT, 0, BCOURANT.Length)
        Array.Clear(HISTORIQUE, 0, HISTORIQUE.Length)
        Array.Clear(SCORE, 0, SCORE.Length)
        Array.Clear(SCORECUMULE, 0, SCORECUMULE.Length)
        Array.Clear(PLACE, 0, PLACE.Length)
        Array.Clear(JOK, 0, JOK.Length)
        ' Jetons rangés hors du plateau ; ceux déjà tirés rendent leur lettre au sac.
        For i = 0 To NBJETONTOTAL - 1
            If i < RANGLETTRE Then Form2.AjouterLettreSac(CStr(Rack(i).Tag))
            Rack(i).Visible = False
            Rack(i).Enabled = True
            Rack(i).Left = 3000
            Rack(i).Top = 120
        Next i
        For i = 0 To 6
            Mask1(i).Visible = False
            Mask2(i).Visible = False
        Next i
        N = 0
        RANGLETTRE = 0
        NBPASSE = 0
        NBJETONSPOSES = 0
        TOURSJOUEUR = 0
        FIN_PARTIE = False
        Label1(1).Text = "0"
        Label1(2).Text = "0"
        PauseChrono.Checked = False
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        ' Tirage au sort de celui qui commence une partie normale (message de DebutJeu).
        If partie AndAlso MODEJEU = "libre" AndAlso PermutterJoueur() Then
            nom = JOUEUR1
            JOUEUR1 = JOUEUR2
            JOUEUR2 = nom
            Njoueur(1).Text = JOUEUR1
            Njoueur(2).Text = JOUEUR2
        End If
    End Sub

    ''' <summary>
    ''' Le sac : le jeu complet moins les lettres des jetons déjà tirés (0 à RANGLETTRE - 1), qu'ils
    ''' soient sur un rack ou sur la grille.
    ''' </summary>
    Private Function LettresSac() As String
        Dim sac As String = SACCOMPLET
        Dim k As Integer
        For i As Short = 0 To RANGLETTRE - 1
            k = InStr(sac, CStr(Rack(i).Tag))
            If k > 0 And CStr(Rack(i).Tag) <> "" Then sac = sac.Remove(k - 1, 1)
        Next
        Return sac
    End Function

    ''' <summary>
    ''' Tire une lettre du sac et l'en retire. Une voyelle ("?" compris) ou une consonne est imposée
    ''' quand les places restantes ne suffisent plus pour MINIVOYELLE et MINICONSONE, tant que le
    ''' sac en contient. En tirage manuel le joueur choisit la lettre (pas celle de l'ordinateur).
    ''' </summary>
    Private Function TirerLettre(ByRef sac As String, ByRef nv As Short, ByRef nc As Short, ByVal restantes As Short) As String
        Dim voy As String = "", cons As String = "", choix As String = sac, lettre As String = ""
        For Each c As Char In sac
            If InStr(VOYELLES, c) > 0 Then voy &= c Else cons &= c
        Next
        If Math.Max(0, MINIVOYELLE - nv) + Math.Max(0, MINICONSONE - nc) >= restantes Then
            If MINIVOYELLE > nv And voy <> "" Then
                choix = voy
            ElseIf MINICONSONE > nc And cons <> "" Then
                choix = cons
            End If
        End If
        If MODETIRAGE = "manu" And Not (MODEJEU = "libre" And JOUEURCOURANT = "Ordi") Then
            ' Une réponse vide laisse le hasard choisir.
            Do
                lettre = UCase(Trim(InputBox("Lettre à tirer (" & restantes & " restante(s)) parmi :" & sl & sac, "Tirage manuel")))
            Loop Until lettre = "" Or (Len(lettre) = 1 And InStr(sac, lettre) > 0)
        End If
        If lettre = "" Then lettre = Mid(choix, Int(Rnd() * Len(choix)) + 1, 1)
        sac = sac.Remove(sac.IndexOf(lettre), 1)
        If InStr(VOYELLES, lettre) > 0 Then nv += 1 Else nc += 1
        Return lettre
    End Function

    ''' <summary>
    ''' Complète le rack courant (NUMRACK, HAUTDURACK) à sept jetons : chaque lettre tirée va au
    ''' jeton Rack(RANGLETTRE), dans la première place libre. Les lettres tirées vont dans
    ''' HISTORIQUE(1, N + 1) en partie normale, HISTORIQUE(1, N) sinon (les deux joueurs en tirage
    ''' commun). Sac vide et rack vide : fin de partie.
    ''' </summary>
    Public Sub Tirage(ByVal gardes As Short, ByVal nbvoyelle As Short, ByVal nbconsonne As Short, ByVal nbjoker As Short)
        Dim sac, lettre, tirees As String
        Dim i, s, idx As Short
        sac = LettresSac()
        tirees = ""
        For i = gardes To 6
            If sac = "" Then Exit For
            lettre = TirerLettre(sac, nbvoyelle, nbconsonne, 7 - i)
            s = 0
            While PLACE(s, NUMRACK) = 1 And s < 6
                s += 1
            End While
            Rack(RANGLETTRE).Tag = lettre
            Rack(RANGLETTRE).Image = ImageDeLettre(lettre)
            Rack(RANGLETTRE).Left = GAUCHEDURACK + s * (LARGEURJETON - 1)
            Rack(RANGLETTRE).Top = HAUTDURACK
            Rack(RANGLETTRE).Enabled = True
            Rack(RANGLETTRE).Visible = True
            PLACE(s, NUMRACK) = 1
            RANGLETTRE += 1
            Form2.RetirerLettreSac(lettre)
            tirees &= lettre
        Next i
        If MODEJEU = "libre" Then idx = N + 1 Else idx = N
        HISTORIQUE(1, idx, 1) = tirees
        If MODEJEU = "duplicate" Then HISTORIQUE(1, idx, 2) = tirees
        ' Le tirage finit chaque coup joué et chaque tour de tirage commun : le compteur avance.
        NumCoup.Text = Str(Val(NumCoup.Text) + 1)
        CoupN.Text = "Coup n°" & NumCoup.Text
        ' Sac vide : la partie finit quand le rack est vide, ou en tirage commun sur un tour sans mot.
        If sac = "" AndAlso (gardes + Len(tirees) = 0 OrElse (MODEJEU = "duplicate" AndAlso SCORE(N - 1, 1) < 1 And SCORE(N - 1, 2) < 1)) Then ArreterPartie()
    End Sub

    ''' <summary>
    ''' Met fin à la partie. Au tour de l'ordinateur en partie normale, ChangerTrait ou Button1_Click
    ''' appellent FinPartie quand son coup est fini ; contre l'ordinateur en tirage commun, le tour
    ''' finit dans son coup et MDuplicate ou PasserDupli l'appellent.
    ''' </summary>
    Private Sub ArreterPartie()
        FIN_PARTIE = True
        If Not (JEUCONTREORDI And (MODEJEU = "duplicate" Or (MODEJEU = "libre" And JOUEURCOURANT = "Ordi"))) Then FinPartie()
    End Sub

    ''' <summary>
    ''' L'image d'une lettre tirée : ImageGLOBAL(1) pour A .. (26) pour Z, (0) pour le joker "?".
    ''' </summary>
    Private Function ImageDeLettre(ByVal lettre As String) As Image
        Return ImageGLOBAL(Math.Max(0, Asc(lettre) - 64)).Image
    End Function

    ''' <summary>
    ''' Vrai quand le jeton k est sur le rack dont le haut est top (entre GAUCHEDURACK et LIMITERACK).
    ''' </summary>
    Public Function TESTJETONSURRACK(ByVal k As Integer, ByVal top As Integer) As Boolean
        Return Rack(k).Top = top And Rack(k).Left >= GAUCHEDURACK And Rack(k).Left < LIMITERACK
    End Function

    ''' <summary>
    ''' Vrai quand le jeton i est sur une case de la grille où un jeton a été posé ce tour (BCOURANT) ;
    ''' x et y reçoivent la case.
    ''' </summary>
    Private Function JetonCourant(ByVal i As Short, ByRef x As Integer, ByRef y As Integer) As Boolean
        x = Int((Rack(i).Left - XMINGRILLE) / LARGEURJETON) + 1
        y = Int((Rack(i).Top - YMINGRILLE) / HAUTEURJETON) + 1
        Return x > 0 AndAlso x < 16 AndAlso y > 0 AndAlso y < 16 AndAlso BCOURANT(x, y) <> ""
    End Function

    ''' <summary>
    ''' Les jetons posés ce tour reviennent dans les places libres du rack courant ; un joker
    ''' reprend son image de joker.
    ''' </summary>
    Public Sub RangerSurRack()
        Dim i, s As Short
        Dim x, y As Integer
        For i = 0 To NBJETONTOTAL - 1
            If JetonCourant(i, x, y) Then
                For s = 0 To 6
                    If PLACE(s, NUMRACK) = 0 Then
                        If Rack(i).Tag = "?" Then Rack(i).Image = ImageGLOBAL(0).Image
                        Rack(i).Left = GAUCHEDURACK + s * (LARGEURJETON - 1)
                        Rack(i).Top = HAUTDURACK
                        PLACE(s, NUMRACK) = 1
                        BCOURANT(x, y) = ""
                        Exit For
                    End If
                Next s
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Porte les jetons posés ce tour dans B, A(, , coup) et V et les bloque. Un joker y entre en
    ''' "?" (valeur 0) : TraitementLettrePosés lui donne sa lettre.
    ''' </summary>
    Public Sub Affectationcase(ByVal coup As Short)
        Dim x, y As Integer
        For x = 1 To 15
            For y = 1 To 15
                If BCOURANT(x, y) <> "" Then
                    B(x, y) = BCOURANT(x, y)
                    A(x, y, coup) = BCOURANT(x, y)
                    V(x, y) = ValeurLettre(BCOURANT(x, y))
                End If
            Next y
        Next x
        For i As Short = 0 To NBJETONTOTAL - 1
            If JetonCourant(i, x, y) Then Rack(i).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Coup refusé : les cases posées ce tour sont rendues (B, A, V) et leurs jetons débloqués ; les
    ''' jetons restent sur la grille jusqu'à RangerSurRack.
    ''' </summary>
    Public Sub CaseEnabled(ByVal coup As Short, ByVal gardes As Short)
        Dim x, y As Integer
        For i As Short = 0 To NBJETONTOTAL - 1
            If JetonCourant(i, x, y) Then
                B(x, y) = ""
                A(x, y, coup) = ""
                V(x, y) = ""
                Rack(i).Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Coup d'entraînement (un seul joueur), sur le modèle de MLibre : le coup N est noté sous N,
    ''' puis N avance et le rack est complété.
    ''' </summary>
    Public Sub MEntrainement()
        Dim I, L, NBPJ, LTest, nbvoyelle, nbconsonne, nbjoker As Short
        Dim lettre As String
        Dim CompJetonPos(7) As Short
        For I = 0 To 6
            PLACE(I, NUMRACK) = 0
        Next I
        HISTORIQUE(0, N + 1, 1) = ""
        For I = 0 To NBJETONTOTAL - 1
            If TESTJETONSURRACK(I, HAUTDURACK) Then
                NBPJ += 1
                lettre = Rack(I).Tag
                If InStr(VOYELLES, lettre) > 0 Then nbvoyelle += 1 Else nbconsonne += 1
                If lettre = "?" Then nbjoker += 1
                L = CShort((Rack(I).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
                PLACE(L, NUMRACK) = 1
                CompJetonPos(L) = I
                HISTORIQUE(0, N + 1, 1) = HISTORIQUE(0, N + 1, 1) & lettre
            End If
        Next I
        Affectationcase(N)
        LTest = TraitementLettrePosés(NBJETONSPOSES, N, 1)
        ' Lettres mal placées : on rejoue.
        If LTest = 2 Then
            CaseEnabled(N, NBPJ)
            HISTORIQUE(0, N + 1, 1) = ""
            HISTORIQUE(2, N, 1) = ""
            HISTORIQUE(3, N, 1) = ""
            Exit Sub
        End If
        If LTest = 1 Then
            ' Mot faux : le coup est perdu, le rack reste le même.
            CaseEnabled(N, NBPJ)
            RangerSurRack()
            HISTORIQUE(0, N + 1, 1) = HISTORIQUE(0, N, 1) & HISTORIQUE(1, N, 1)
            HISTORIQUE(1, N + 1, 1) = ""
        Else
            ' Les jetons gardés sont serrés à gauche, le tirage remplit la droite.
            Array.Clear(BCOURANT, 0, BCOURANT.Length)
            L = 0
            For I = 0 To 6
                If PLACE(I, NUMRACK) = 1 Then
                    Rack(CompJetonPos(I)).Left = GAUCHEDURACK + L * (LARGEURJETON - 1)
                    PLACE(I, NUMRACK) = 0
                    L += 1
                End If
            Next I
            For I = 0 To NBPJ - 1
                PLACE(I, NUMRACK) = 1
            Next I
        End If
        N = N + 1
        If LTest = 0 Then Tirage(NBPJ, nbvoyelle, nbconsonne, nbjoker)
        NumCoup.Text = Str(N)
        CoupN.Text = "Coup n°" & Str(N)
        If FIN_PARTIE Then Exit Sub
        LancerChrono()
    End Sub

    ''' <summary>
    ''' Pause du chrono, ou reprise : le début du chrono avance du temps passé en pause.
    ''' </summary>
    Public Sub SPause()
        If PauseChrono.Checked Then
            PauseChrono.Checked = False
            DEBUTCHRONO = DEBUTCHRONO + (DateAndTime.Timer - SAUVEPAUSE)
            Timer1.Enabled = CHRONOACTIF
        Else
            PauseChrono.Checked = True
            SAUVEPAUSE = DateAndTime.Timer
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fin de partie : chrono arrêté, jeu bloqué, scores finaux et vainqueur.
    ''' </summary>
    Public Sub FinPartie()
        Dim texte As String
        FIN_PARTIE = True
        Timer1.Enabled = False
        JouerSons("finPartie")
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        For i As Short = 0 To NBJETONTOTAL - 1
            Rack(i).Enabled = False
        Next
        If MODEJEU = "training" Then
            texte = JOUEUR1 & " termine avec " & Label1(1).Text & " points"
        Else
            texte = JOUEUR1 & " : " & Label1(1).Text & " points" & sl & JOUEUR2 & " : " & Label1(2).Text & " points" & sl & sl
            If Val(Label1(1).Text) > Val(Label1(2).Text) Then
                texte &= JOUEUR1 & " gagne la partie"
            ElseIf Val(Label1(1).Text) < Val(Label1(2).Text) Then
                texte &= JOUEUR2 & " gagne la partie"
            Else
                texte &= "Égalité"
            End If
        End If
        MyMsgbox("Fin de la partie" & sl & sl & texte, "Torbevel+")
    End Sub

    ''' <summary>
    ''' Fin de partie après les tours passés que compte passer ; le chrono s'arrête avant la boîte.
    ''' </summary>
    Public Sub FinPartieTropDePasses()
        Timer1.Enabled = False
        MyMsgbox("Trop de tours passés : la partie s'arrête", "Torbevel+")
        ArreterPartie()
    End Sub

    ''' <summary>
    ''' Changement de lettres : le joueur choisit dans Changer (LETTRESREMPLACEMENT, "" = annulé) ;
    ''' l'ordinateur (auto) rend son rack entier, ou ce que l'appelant a mis dans
    ''' LETTRESREMPLACEMENT. Les nouvelles lettres prennent la place des anciennes, rendues au sac.
    ''' HISTORIQUE(8, N + 1) = "-", (9) lettres rendues, (10) lettres reçues, comme les lisent
    ''' l'annulation et le carnet ; le coup passe (Button2_Click et JeuOrdi_Libre donnent le trait).
    ''' Renvoie "OK" quand des lettres ont changé.
    ''' </summary>
    Public Function ChangerLettre(ByVal auto As Boolean) As String
        Dim sac, donnees, rendues, recues, gardees, lettre As String
        Dim i, j, coup, prec, nv, nc As Short
        Dim tout As Boolean
        Dim jetons As New List(Of Short)
        ChangerLettre = ""
        RangerSurRack()
        ' En tirage commun le rack est celui des deux joueurs : on change en début de coup.
        If MODEJEU = "duplicate" And TOURSJOUEUR = 1 Then
            If Not auto Then MyMsgbox("En tirage commun, les lettres se changent en début de coup", "Torbevel+")
            Exit Function
        End If
        If Not auto Then
            LETTRESREMPLACEMENT = ""
            Dim dlg As New Changer
            dlg.ShowDialog(Me)
        End If
        donnees = LETTRESREMPLACEMENT
        LETTRESREMPLACEMENT = ""
        tout = auto And donnees = ""
        gardees = ""
        For i = 0 To NBJETONTOTAL - 1
            If TESTJETONSURRACK(i, HAUTDURACK) Then
                lettre = Rack(i).Tag
                If tout Or InStr(donnees, lettre) > 0 Then
                    If Not tout Then donnees = donnees.Remove(InStr(donnees, lettre) - 1, 1)
                    jetons.Add(i)
                Else
                    gardees &= lettre
                    If InStr(VOYELLES, lettre) > 0 Then nv += 1 Else nc += 1
                End If
            End If
        Next i
        sac = LettresSac()
        If jetons.Count = 0 Then Exit Function
        If Len(sac) < jetons.Count Then
            If Not auto Then MyMsgbox("Il ne reste pas assez de lettres dans le sac", "Torbevel+")
            Exit Function
        End If
        rendues = ""
        recues = ""
        For Each k As Short In jetons
            lettre = TirerLettre(sac, nv, nc, 7 - Len(gardees) - Len(recues))
            rendues &= Rack(k).Tag
            recues &= lettre
            Form2.AjouterLettreSac(CStr(Rack(k).Tag))
            Form2.RetirerLettreSac(lettre)
            Rack(k).Tag = lettre
            Rack(k).Image = ImageDeLettre(lettre)
        Next
        ' Le coup (N - 1 en partie normale, N sinon) vaut 0 et garde le total du coup précédent du joueur.
        If MODEJEU = "libre" Then coup = N - 1 Else coup = N
        If MODEJEU = "libre" Then prec = coup - 2 Else prec = coup - 1
        For j = 1 To If(MODEJEU = "duplicate", 2, 1)
            SCORE(coup, j) = 0
            SCORECUMULE(coup, j) = 0
            If prec > 0 Then SCORECUMULE(coup, j) = SCORECUMULE(prec, j)
            HISTORIQUE(2, coup, j) = ""
            HISTORIQUE(3, coup, j) = ""
            HISTORIQUE(6, coup, j) = "0"
            HISTORIQUE(7, coup, j) = SCORECUMULE(coup, j)
            HISTORIQUE(0, N + 1, j) = gardees
            HISTORIQUE(1, N + 1, j) = recues
        Next j
        HISTORIQUE(8, N + 1, 1) = "-"
        HISTORIQUE(9, N + 1, 1) = rendues
        HISTORIQUE(10, N + 1, 1) = recues
        N = N + 1
        NumCoup.Text = Str(Val(NumCoup.Text) + 1)
        CoupN.Text = "Coup n°" & NumCoup.Text
        ChangerLettre = "OK"
    End Function

End Class
