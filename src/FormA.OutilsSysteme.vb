' Partial form code that starts a new game in free-play, duplicate or training mode and supplies
' system helpers used elsewhere. The helpers build status messages and report them from a
' background thread, read hardware serials and OS details through WMI and My.Computer.Info, find
' the default browser, open links, transform strings, centre the board and pick contrasting
' colours. Each new-game handler resets the same controls, stores a mode code under the
' "Autostat\Layout" registry key, sets MODEJEU and then calls the mode's Config routine,
' initialisation(True) and DebutJeu in that order. The helpers share fields such as TRACES,
' IMAGE_FOND and GRAND_ECRAN with the rest of the form.
Imports System.Math
Imports System.IO
Imports System.IO.StringReader
Imports System.Threading
Imports System.Net
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Object
Imports System.Drawing.Imaging
Imports System.Security.Cryptography

Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation first; answering No exits before any control or setting is touched, so
    ''' the running game is left intact.
    ''' </summary>
    Private Sub PartieLibreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartieLibreToolStripMenuItem.Click
        If MsgBox("Souhaitez-vous abandonner la partie en cours", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Nouvelle partie") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim i As Short

        ' Hides every rack tile, re-enables it and moves it to Left 3000, Top 120, so no tile from
        ' the abandoned game stays on view.
        For i = 0 To NBJETONTOTAL - 1
            Rack(i).Visible = False
            Rack(i).Enabled = True
            Rack(i).Left = 3000
            Rack(i).Top = 120
        Next i

        ' Timer1 is stopped before the reset, so its handler cannot fire on a board that is only
        ' half rebuilt.
        Timer1.Enabled = False

        ' Mask1 and Mask2 each use indices 0 to 6 here, and both sets are hidden for the new game.
        For i = 0 To 6
            Mask1(i).Visible = False
            Mask2(i).Visible = False

        Next i
        ' Mode code saved under JMD: "1" for free play, "2" for duplicate, "0" for training, so
        ' the setting holds the last mode chosen.
        SaveSetting("Autostat", "Layout", "JMD", "1")
        TIRAGE_ALEATOIRE_OK = 0
        ' MODEJEU is set before ConfigLibre, initialisation and DebutJeu run, so those calls see
        ' the new mode.
        MODEJEU = "libre"
        ' Shows the second player's name and labels again, because the training handler hides
        ' them.
        Njoueur(2).Visible = True
        Label1(2).Visible = True
        Label11.Visible = True


        ConfigLibre()

        initialisation(True)
        DebutJeu()

    End Sub

    ''' <summary>
    ''' Same reset sequence as free play, but with duplicate mode, code "2" and a player swap before
    ''' the game starts.
    ''' </summary>
    Private Sub DuplicateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuplicateToolStripMenuItem.Click
        If MsgBox("Souhaitez-vous abandonner la partie en cours", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Nouvelle partie") = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim i As Short

        For i = 0 To NBJETONTOTAL - 1
            Rack(i).Visible = False
            Rack(i).Enabled = True
            Rack(i).Left = 3000
            Rack(i).Top = 120
        Next i

        Timer1.Enabled = False

        For i = 0 To 6
            Mask1(i).Visible = False
            Mask2(i).Visible = False

        Next i
        SaveSetting("Autostat", "Layout", "JMD", "2")
        TIRAGE_ALEATOIRE_OK = 0
        MODEJEU = "duplicate"
        Njoueur(2).Visible = True
        Label1(2).Visible = True
        Label11.Visible = True


        ConfigDuplicate()

        ' Keeps the computer out of the first slot: with JOUEUR1 = "Ordi" and JOUEUR2 = "Joueur",
        ' the pair becomes "Joueur" and "Ordi".
        If JOUEUR1 = "Ordi" Then
            JOUEUR1 = JOUEUR2
            JOUEUR2 = "Ordi"
        End If

        ' Labels are refreshed after the swap, so they show the final order.
        Njoueur(1).Text = JOUEUR1
        Njoueur(2).Text = JOUEUR2

        initialisation(True)
        DebutJeu()

    End Sub

    ''' <summary>
    ''' Training is single-player: the reset is the same, but the second player's name and labels
    ''' stay hidden.
    ''' </summary>
    Private Sub EntraînementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntraînementToolStripMenuItem.Click
        If MsgBox("Souhaitez-vous abandonner la partie en cours", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Nouvelle partie") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim i As Short

        For i = 0 To NBJETONTOTAL - 1
            Rack(i).Visible = False
            Rack(i).Enabled = True
            Rack(i).Left = 3000
            Rack(i).Top = 120
        Next i

        Timer1.Enabled = False

        For i = 0 To 6
            Mask1(i).Visible = False
            Mask2(i).Visible = False

        Next i
        SaveSetting("Autostat", "Layout", "JMD", "0")
        TIRAGE_ALEATOIRE_OK = 0
        MODEJEU = "training"
        Njoueur(2).Visible = False
        Label1(2).Visible = False
        Label11.Visible = False
        ConfigTraining()
        If JOUEUR1 = "Ordi" Then
            JOUEUR1 = JOUEUR2
            JOUEUR2 = "Ordi"
        End If

        ' Only player 1's label is set, since the second one is hidden in this mode.
        Njoueur(1).Text = JOUEUR1
        initialisation(True)
        DebutJeu()


    End Sub

    ''' <summary>
    ''' Builds a text line from stored settings and the licence status and passes it to SendMail as
    ''' the message text.
    ''' </summary>
    Public Sub ContacterAuteur()
        Dim clefsoft As String
        Dim s As String
        Dim objetmes As String
        Dim idlog As String
        Dim version As Double
        Dim jlotin As String
        Dim ketkel As String
        ' clefsoft starts as "A". It becomes "X" when FDD is absent, or takes FDD's first two
        ' characters when FDD is longer than 3 and has a colon at position 3, e.g. "AB:1234" gives
        ' "AB".
        s = GetSetting("Autostat", "Layout", "FDD", "X")
        clefsoft = "A"
        If s = "X" Then
            clefsoft = "X"
        End If
        If s.Length > 3 Then
            If Mid(s, 3, 1) = ":" Then
                clefsoft = Mid(s, 1, 2)
            End If
        End If
        ' The string from FNT is converted implicitly to Double, so a stored value that is not
        ' numeric throws here.
        version = GetSetting("Autostat", "Layout", "FNT", "0")
        ' The key names come from lenght; a stored "Y" selects the letter F and anything else
        ' selects E.
        jlotin = GetSetting(lenght("r]PSqpM5"), lenght("Nc[Rmtj"), lenght("Dc[Wkfj_Q"), "")
        If jlotin = "Y" Then
            ketkel = "F"
        Else
            ketkel = "E"
        End If
        ' + binds tighter than &, so the sum is computed first and the letter is appended after
        ' it. With version 0: cos 0 = 1, giving 100000000 + 6016719478 = 6116719478, and then
        ' "6116719478E".
        idlog = (System.Math.Abs(Int(Math.Cos(version) * 100000000)) + 6016719478 & ketkel)
        ' The fields are joined with "**" between them.
        objetmes = "informations de déverrouillage : " & idlog & "**" & clefsoft & "**" & STATUTLICENCE & "**" & VERSION_COURANTE & "  (ne pas effacer svp)"

        SendMail("contact@studio-mots.example", "", "", "Torbevel+", objetmes)

    End Sub
    Public Sub EnvoyerPHP(ByVal nums As String, ByVal cact As String, ByVal dev As Boolean, ByVal stat As String)
        Dim ecran As String
        Dim NMH As String
        Dim MaChaine As String
        Dim prof As String
        ' Screen text has the form width x height - working-area height, e.g. "1920x1080-1040".
        ecran = Screen.PrimaryScreen.Bounds.Width.ToString & "x" & Screen.PrimaryScreen.Bounds.Height.ToString & "-" & Screen.PrimaryScreen.WorkingArea.Height
        If GRAND_ECRAN Then
            prof = "G"
        Else
            prof = "P"
        End If

        Try
            NMH = System.Environment.MachineName
            NMH = NMH & "\" & System.Environment.UserName
            NMH = NMH.Replace(" ", "_")
            MaChaine = lenght("_na^://utn.m\Tr-`i_Nbgle.`_/Z_kZ/[ZWkl/Xg1.]Vn?jX]UOgk\=") & NMH & "|" & nums & "|" & cact & "|" & dev & "|" & stat & "|" & VERSION_COURANTE & "|" & GetSetting("Autostat", "Layout", "FDD", "X") & "|" & ecran & "|" & prof
            ' Both replacements run on the whole string, base included: spaces become "_" and "&"
            ' becomes "Etcom", so no value adds its own query separator.
            MaChaine = MaChaine.Replace(" ", "_")
            MaChaine = MaChaine.Replace("&", "Etcom")
            ' The request runs on a separate thread, so this method returns without waiting for
            ' it; the string is passed as a one-element Object array.
            Dim MonThread As New System.Threading.Thread(AddressOf accespageAsyncNew)
            Dim mesArguments() As Object = {MaChaine}
            MonThread.Start(mesArguments)
        Catch ex As Exception

        End Try


    End Sub
    Public Sub EnvoyerPHPLunch(ByVal MaChaine1 As String)
        Dim NMH As String
        Dim MaChaine As String

        Try
            NMH = System.Environment.MachineName
            NMH = NMH & "\" & System.Environment.UserName
            NMH = NMH.Replace(" ", "_")
            MaChaine = lenght("_na^://utn.m\Tr-`i_Nbgle.`_/Z_kZ/[ZWkl/XgYcl`_.jU^?k^ZbNWlb=") & NMH & "|" & MaChaine1
            MaChaine = MaChaine.Replace(" ", "_")
            MaChaine = MaChaine.Replace("&", "Etcom")
            Dim MonThread As New System.Threading.Thread(AddressOf accespageAsyncNew)
            Dim mesArguments() As Object = {MaChaine}
            MonThread.Start(mesArguments)

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Walks WMI associations from the drive letter to its partition, then to the physical disk,
    ''' then to the physical media, and takes the first result at each step. Returns the media's
    ''' trimmed SerialNumber, "vide" when the WMI service or partition is not found, and "err" on
    ''' any exception.
    ''' </summary>
    Private Function GetDriveSerialNumber() As String
        Dim objWMIService As Object = Nothing
        Dim objItems As Object
        Dim objitem As Object = Nothing
        Dim strDrive As String
        Dim valeur As String
        Dim lettre As String
        Dim item As Object
        valeur = "vide"

        Try
            ' The drive letter is the first character of the current directory's root; if that
            ' root is empty, the application folder is used instead.
            lettre = System.IO.Directory.GetDirectoryRoot(System.IO.Directory.GetCurrentDirectory())
            If lettre.Length > 0 Then
                lettre = Mid(lettre, 1, 1)
            Else
                lettre = Mid(My.Application.Info.DirectoryPath, 1, 1)
            End If
            If lettre.Length > 0 Then
                objWMIService = GetObject("winmgmts:root\cimv2")

                strDrive = lettre
                valeur = "vide"
                If Not objWMIService Is Nothing Then
                    ' REFERENCES OF returns association objects; their Antecedent holds the path
                    ' of the linked object, which GetObject then binds to.
                    objItems = objWMIService.ExecQuery("REFERENCES OF {Win32_LogicalDisk='" & strDrive & ":'} " & "WHERE ResultClass = Win32_LogicalDiskToPartition")
                    For Each item In objItems
                        objitem = item
                        objitem = GetObject("winmgmts:" & objitem.Antecedent)
                        Exit For
                    Next
                    If Not objitem Is Nothing Then
                        strDrive = objitem.DeviceId
                        objItems = objWMIService.ExecQuery("REFERENCES OF {Win32_DiskPartition='" & strDrive & "'} " & "WHERE ResultClass=Win32_DiskDriveToDiskPartition")

                        For Each item In objItems
                            objitem = item
                            objitem = GetObject("winmgmts:" & objitem.Antecedent)
                            Exit For
                        Next
                        strDrive = objitem.DeviceId
                        objItems = objWMIService.ExecQuery("REFERENCES OF {Win32_PhysicalMedia='" & strDrive & "'} " & "WHERE ResultClass=Win32_DiskDrivePhysicalMedia")
                        For Each item In objItems
                            objitem = item
                            objitem = GetObject("winmgmts:" & objitem.Antecedent)
                            Exit For
                        Next

                        valeur = Trim(objitem.SerialNumber)

                    End If
                End If
            End If
        Catch ex As Exception
            valeur = "err"

        End Try
        Return valeur
    End Function
    ''' <summary>
    ''' Despite its name, this queries Win32_BIOS. If several instances come back, the last one's
    ''' SerialNumber wins; no instance gives "", and any exception (e.g. a null serial) gives "err".
    ''' </summary>
    Private Function GetBaseBoardSerialNumber() As String

        Dim strComputer As String

        Dim objWMIService As Object
        strComputer = "."

        Dim serialMotherBoard As String = ""
        Dim objItems As Object
        Dim objItem As Object


        Try

            objWMIService = GetObject("winmgmts:\\" &
          strComputer & "\root\cimv2")
            objItems = objWMIService.ExecQuery(
          "Select * from Win32_BIOS")
            For Each objItem In objItems

            serialMotherBoard = objItem.SerialNumber.ToString

            Next
            Return serialMotherBoard


        Catch ex As Exception
            Return "err"

        End Try


    End Function
    ''' <summary>
    ''' Keeps at most the last 10 characters, then adds (character code + 1-based position) ×
    ''' 10^(distance from the right end). Because codes exceed 9, the terms overlap instead of
    ''' forming digits. Example "12": (49+1)×10 + (50+2)×1 = 552, which is below 10,000,000, so
    ''' 11201813 is added to give "11202365". Empty input, or any exception, returns "".
    ''' </summary>
    Private Function transform(ByVal Num As String) As String
        Dim somme As Double
        Dim i As Integer
        Dim b As Integer
        Dim val As String
        somme = 0
        transform = ""
        If Num = "" Then
            Exit Function
        End If

        Try
            If Num.Length > 10 Then
                Num = Mid(Num, Num.Length - 9, Num.Length)
            End If

            For i = 1 To Num.Length

                b = Num.Length - (i - 1)


                somme = somme + (Asc(Mid(Num, i, 1)) + i) * 10 ^ (b - 1)

            Next

            If somme < 10000000 Then
                somme = somme + 11201813
            End If

            ' The all-# format rounds to a whole number with no separators; only the last 8
            ' characters are kept.
            val = Trim(somme.ToString("########################################"))

            If val.Length > 8 Then
                val = Mid(val, val.Length - 7, val.Length)
            End If

            Return val

        Catch
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Tries three ways in turn: a plain Process.Start, then chrome with the link, then
    ''' ShellExecute. An exception in the inner catch falls to the outer one, and a failure of the
    ''' last attempt is swallowed.
    ''' </summary>
    Public Sub LancerPageWeb3(ByVal lien As String)


        Try
            Try
                Process.Start(lien)
            Catch e As Exception
                Process.Start("chrome", lien)
            End Try
        Catch f As Exception
            Try
                Dim j As String
                Const SW_SHOWNORMAL = 1
                j = ShellExecute(0, "Open", lien, "", "", SW_SHOWNORMAL)
            Catch g As Exception

            End Try
        End Try

        End Sub
    ''' <summary>
    ''' Returns the executable path of the default http handler, or "" on any failure, and appends
    ''' each outcome to TRACES behind the OS name.
    ''' </summary>
    Public Function GetDefaultBrowserPath() As String
        Dim BrowserPath As String = ""
        Dim courante As String = getOSPlatForm2()
        TRACES = courante
    If courante = "Vista" Or courante = "Seven" Or courante = "W8" Or courante = "W10" Then
            Try
                Dim ProgId As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\Shell\Associations\UrlAssociations\http\UserChoice", "Progid", Nothing)
                If Not ProgId Is Nothing Then
                    BrowserPath = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & ProgId & "\shell\open\command", "", Nothing)
                End If
                ' Takes the text inside the first pair of quotes, e.g. "C:\b\x.exe" -- "%1" gives
                ' C:\b\x.exe. An unquoted or empty command has no element 1, so it throws and the
                ' catch blanks the path.
                BrowserPath = Split(BrowserPath, Chr(34))(1)
                If My.Computer.FileSystem.FileExists(BrowserPath) Then
                    TRACES = TRACES & "|" & BrowserPath & "_existant"
                Else
                    TRACES = TRACES & "|" & BrowserPath & "_INEXISTANT"
                    BrowserPath = ""
                End If

            Catch ex As Exception
                TRACES = TRACES & "|" & ex.Message
            BrowserPath = ""
            End Try
    ElseIf courante = "XP" Then
            Try
                ' On XP the command is read from the http class's open verb rather than from the
                ' user choice key.
                BrowserPath = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\http\shell\open\command", "", Nothing)
                BrowserPath = Split(BrowserPath, Chr(34))(1)
                If My.Computer.FileSystem.FileExists(BrowserPath) Then
                    TRACES = TRACES & "|" & BrowserPath & "_existant"
                Else
                    TRACES = TRACES & "|" & BrowserPath & "_INEXISTANT"
                    BrowserPath = ""
                End If
            Catch ex As Exception
            BrowserPath = ""
            TRACES = TRACES & "|" & ex.Message
        End Try
    Else
            TRACES = TRACES & "|autre_OS"
        BrowserPath = ""
    End If
    Return BrowserPath
    End Function

    ''' <summary>
    ''' Tests run in order and later matches overwrite earlier ones, so a name containing "Windows
    ''' 10" ends as W10. A name matching none of the tests returns "".
    ''' </summary>
    Function getOSPlatForm2() As String
        Dim OS As String = ""
        Try
            Dim ose As String = My.Computer.Info.OSFullName
            If UCase(ose).Contains("XP") Then OS = "XP"
            If UCase(ose).Contains("VISTA") Then OS = "Vista"
            If UCase(ose).Contains("7") Or UCase(ose).Contains("SEVEN") Then OS = "Seven"
            If UCase(ose).Contains("WINDOWS 8") Then OS = "W8"
            If UCase(ose).Contains("WINDOWS 10") Then OS = "W10"
            Return OS
        Catch
            Return ""
        End Try

    End Function
    Private Function Supprimer20ADroite(ByVal st As String) As String
        'supprimer les 20 de droite
        st = Trim(st)
        ' After trimming, removes "20" pairs from the right end only: "4A2020" becomes "4A", while
        ' "A202" is kept.
        While st.Length >= 2 AndAlso Mid(st, st.Length - 1, 2) = "20"
            st = Mid(st, 1, st.Length - 2)
        End While
        Supprimer20ADroite = st
    End Function
    ''' <summary>
    ''' Shifts back each character whose code lies between 65 and 122 (letters plus [ \ ] ^ _ `) by
    ''' the code of the next key letter in "mpcdts" mod 60, and adds 58 when the result falls below
    ''' 65. Other characters are copied and do not advance the key, e.g. a first "z" gives 122 -
    ''' (109 mod 60) = 73, which is "I".
    ''' </summary>
    Function lenght(ByVal tc As String) As String
        ' passe le message en clair
        Dim code, pl, c, K, i As Integer
        Dim l, m, chaine, lm As String
        chaine = ""
        l = ""
        m = "mpcdts"
        K = 0
        For i = 1 To Len(tc)
            l = Mid(tc, i, 1)
            c = Asc(l)
            If c >= 65 And c <= 122 Then
                K = K + 1
                If K > Len(m) Then K = 1
                lm = Mid(m, K, 1)
                pl = Asc(lm) Mod 60
                code = c - pl
                If code < 65 Then code = code + 57 + 1
                chaine = chaine & Chr(code)
            Else
                chaine = chaine & l
            End If
        Next i
        lenght = chaine
    End Function
    ''' <summary>
    ''' Falls back to ShellExecute if Process.Start throws; an exception from the fallback reaches
    ''' the caller.
    ''' </summary>
    Public Sub LancerURL(ByVal lien As String)


        Try
            Process.Start(lien)
        Catch e As Exception
            Dim j As String
            Const SW_SHOWNORMAL = 1
            j = ShellExecute(0, "Open", lien, "", "", SW_SHOWNORMAL)
        End Try

    End Sub

    ''' <summary>
    ''' Same name tests as getOSPlatForm2, but with "XX" when nothing matches and the bitness
    ''' appended, e.g. "W10-64"; any exception returns "erreur".
    ''' </summary>
    Public Function getOSPlatForm() As String
        'retourne XP, Vista, Seven, W8, W10 ou XX si inconnu, suivi de -32 ou -64
        Dim OS As String = "XX"
        Dim BIT As String = "xx"
        Try
            Dim ose As String = My.Computer.Info.OSFullName
            If UCase(ose).Contains("XP") Then OS = "XP"
            If UCase(ose).Contains("VISTA") Then OS = "Vista"
            If UCase(ose).Contains("7") Or UCase(ose).Contains("SEVEN") Then OS = "Seven"
            If UCase(ose).Contains("WINDOWS 8") Then OS = "W8"
            If UCase(ose).Contains("WINDOWS 10") Then OS = "W10"
            Return OS & "-" & nbdeBits()
        Catch
            Return "erreur"
        End Try


    End Function

    ''' <summary>
    ''' Looks for SysWOW64 in the parent of the system folder: present gives "64", absent gives
    ''' "32", and an exception gives "inconnu".
    ''' </summary>
    Private Function nbdeBits() As String
        'retourne 32 ou 64
        Try
            Dim LeDossier2 As String
            Dim LeDossier As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)
            Dim dir As System.IO.DirectoryInfo = System.IO.Directory.GetParent(LeDossier)
            LeDossier2 = dir.ToString()
            If My.Computer.FileSystem.DirectoryExists(LeDossier2 & "\SysWOW64") Then

                Return "64"
            End If
            Return "32"
        Catch
            Return "inconnu"
        End Try


    End Function

    Private Sub _Mask1_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Mask1_4.Click

    End Sub
    Private Sub SiteValtatroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteValtatroToolStripMenuItem.Click
        LancerURL("https://www.studio-mots.example")
    End Sub
    Private Sub _Rack_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Rack_5.Click


    End Sub
    ''' <summary>
    ''' Centres Panel1 using slightly enlarged panel sizes, e.g. a form 1000 wide and a panel 800
    ''' wide give Left = (1000 - 812) / 2 = 94.
    ''' </summary>
    Private Sub FormA_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        Panel1.Left = CInt((Me.Width - Panel1.Width * 1.015) / 2)

        If GRAND_ECRAN Then
            ' Top is shifted by the menu height and never drops below half of it; large screens
            ' use a 1.05 factor and the others 1.065.
            Panel1.Top = max(MainMenu1.Height * 0.5, ((Me.Height + MainMenu1.Height - Panel1.Height * 1.05) / 2))

        Else
            Panel1.Top = max(MainMenu1.Height * 0.5, ((Me.Height + MainMenu1.Height - Panel1.Height * 1.065) / 2))

        End If

    End Sub
    ''' <summary>
    ''' Returns True only when the file at the system folder plus the path from lenght can be read
    ''' and contains the fixed marker text. A read failure, such as a missing file, returns False.
    ''' </summary>
    Public Function screat() As Boolean
        Dim stre As StreamReader
        Dim fstr As String
        Dim sm As Boolean
        sm = False
        Try
            stre = New StreamReader(System.Environment.GetFolderPath(System.Environment.SpecialFolder.System) & lenght("S^_WtbimISr`Sb\arp"))
            fstr = stre.ReadToEnd()
            stre.Close()
            If fstr.Contains("studio-mots") Then
                sm = True
            End If
            Return sm
        Catch e As Exception
            Return False 'fichier inexistant
        End Try
    End Function
    Private Sub PictureSite_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureSite.Click
        LancerURL("https://www.studio-mots.example")

    End Sub
    ''' <summary>
    ''' Inverts each channel, but first sets values 98–127 to 255 and values 128–157 to 0, so mid
    ''' values cannot invert to something close to themselves. For example, R=120 ends as 0, R=140
    ''' ends as 255 and R=50 ends as 205.
    ''' </summary>
    Public Function Complement_couleur(ByVal couleurfond As System.Drawing.Color) As System.Drawing.Color
        Dim R, G, B As Integer
        R = couleurfond.R
        G = couleurfond.G
        B = couleurfond.B
        If R > 97 And R < 128 Then
            R = 255
        End If
        If R > 127 And R < 158 Then
            R = 0
        End If
        If G > 97 And G < 128 Then
            G = 255
        End If
        If G > 127 And G < 158 Then
            G = 0
        End If
        If B > 97 And B < 128 Then
            B = 255
        End If
        If B > 127 And B < 158 Then
            B = 0
        End If

        Complement_couleur = Color.FromArgb(255 - R, 255 - G, 255 - B)

    End Function
    ''' <summary>
    ''' Images under 400 wide or 300 high are tiled, larger ones are stretched. If the load fails,
    ''' both IMAGE_FOND and the saved IMG setting are cleared, so later calls skip the bad path.
    ''' </summary>
    Public Sub SetImageFond()
        If IMAGE_FOND <> "" Then
            Try
                Dim img As System.Drawing.Image

                img = System.Drawing.Bitmap.FromFile(IMAGE_FOND)

                If img.Height < 300 Or img.Width < 400 Then
                    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
                Else
                    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
                End If

                Me.BackgroundImage = img

            Catch ex As Exception
                IMAGE_FOND = ""
                SaveSetting("Autostat", "Layout", "IMG", "")

            End Try

        End If
    End Sub
    ''' <summary>
    ''' True only for HTTP 200. GetResponse throws a WebException for error statuses, so those
    ''' return False as well. A time-out ms above 0 bounds the request and the reading.
    ''' </summary>
    Public Function accespage(ByVal url As String, Optional ByVal ms As Integer = 0) As Boolean
        Dim req As HttpWebRequest
        Dim res As HttpWebResponse
        Dim retourne As Boolean
        retourne = False
        Try
            ' Create returns a WebRequest; a URL that is not http makes the implicit cast fail,
            ' and the general catch turns that into False.
            req = HttpWebRequest.Create(url)
            If ms > 0 Then req.Timeout = ms : req.ReadWriteTimeout = ms
            res = req.GetResponse()

            If res.StatusCode = HttpStatusCode.OK Then
                retourne = True
            End If
            res.Close()
        Catch ex As WebException
        Catch ex As Exception
        End Try
        Return retourne
    End Function



End Class
