''' <summary>
''' Drives an order window in which radio buttons pick the product (TL, CD or USB) and the payment
''' route (card, PayPal or mail). Their CheckedChanged handlers keep the bold fonts, the Image1
''' tooltip and the TTC total label in step, and keep mail exclusive of both online methods.
''' Clicking Image1 builds a status string from "Autostat" registry values and FormA fields, probes
''' two pages through FormA.accespageTimeOut, and then opens a payment page or a fallback order page
''' through FormA.LancerPageWeb3. Other labels and pictures open the terms page, the mail order form
''' or modal dialogs.
''' </summary>
Friend Class Form3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Counts Image1 clicks for the life of this form instance and is never reset, so the
    ''' alternative link stays visible once shown.
    ''' </summary>
    Public NClic As Integer = 0

    Public STATLICENCE As Short

    Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Hidden until the sixth Image1 click.
        LabelLienAlternatif.Visible = False

        ' Bolds whichever payment choice starts checked, because the CheckedChanged handlers only
        ' react to later changes.
        If RadioButtonCB.Checked = True Then
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Bold)
        Else
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Regular)
        End If

        If RadioButtonPaypal.Checked = True Then
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Bold)
        Else
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Regular)
        End If

        If RadioButtonCourrier.Checked = True Then
            RadioButtonCourrier.Font = New Font(RadioButtonCourrier.Font, FontStyle.Bold)
        Else
            RadioButtonCourrier.Font = New Font(RadioButtonCourrier.Font, FontStyle.Regular)
        End If

    End Sub

    Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image1.Click

        'Opening your desktop browser (could add logic to see if they are running IE, FireFox
        'Opera, or whatever and call the most appropriate app's path/filename here

        NClic = NClic + 1

        ' With NClic starting at 0, the label first appears on the sixth click.
        If NClic > 5 Then LabelLienAlternatif.Visible = True

        ' When mail or nothing is selected, card payment is forced; its CheckedChanged handler
        ' then clears the mail choice and updates the tooltip.
        If Not RadioButtonPaypal.Checked And Not RadioButtonCB.Checked Then
            RadioButtonCB.Checked = True
        End If

        Dim ChaineEnregistrement As String
        Dim MyComputerSerialNumber As String
        Dim Col As String
        Dim _versionFR As String
        Dim Statut As String

        Try

            ChaineEnregistrement = Str(CDbl("0"))
            ' The registry text is converted with Val and divided by 5584; for example, "27920"
            ' becomes 27920 / 5584 = 5, then "5".
            MyComputerSerialNumber = Val(GetSetting("Autostat", "Layout", "WDH", "0")) / 5584 & ""
            Col = GetSetting("Autostat", "Layout", "CP", "0")
            _versionFR = GetSetting("Autostat", "Layout", "FNT", "0")
            Dim _ChaineCalcDatePremierDemarrageFR As Double
            Dim _ChaineCalcDateFinFR As String = GetSetting("Autostat", "Layout", "FDD", "X")
            ' The section, key and value names all come from FormA.lenght applied to the literal
            ' arguments.
            Dim Bool_Licence_Annuelle As String = GetSetting(FormA.lenght("r]PSqpM5"), FormA.lenght("Nc[Rmtj"), FormA.lenght("Dc[Wkfj_Q"), "")

            Dim _Statut As String
            ' "Y" gives "H", and any other stored value gives "G".
            If Bool_Licence_Annuelle = "Y" Then _Statut = "H" Else _Statut = "G"

            ' _versionFR is converted implicitly to Double for Cos. With the default "0", Cos
            ' gives 1, Int(1 * 100000000) is 100000000, and adding 6016719478 gives 6116719478. A
            ' non-numeric value throws, and the Catch below handles it.
            _ChaineCalcDatePremierDemarrageFR = System.Math.Abs(Int(System.Math.Cos(_versionFR) * 100000000)) + 6016719478
            ' The result is laid out as number+H/G-FDD-serial-CP-licence status-COL colour. Trim
            ' removes the leading space that Str adds to positive numbers.
            Statut = Trim(_ChaineCalcDatePremierDemarrageFR) & _Statut & "-" & _ChaineCalcDateFinFR & "-" & MyComputerSerialNumber & "-" & Col & "-" & Trim(Str(FormA.STATUTLICENCE)) & "-COL" & Trim(Str(FormA.CHOIXCOULEUR))
            ' Dots are stripped from the version, so a version such as 3.2 appends "-32".
            Statut = Statut & "-" & FormA.VERSION_COURANTE.Replace(".", "")
            ' Any spaces left, for example from registry values, become underscores because the
            ' string is placed in a URL query.
            Statut = Replace(Statut, " ", "_")

        Catch ex As Exception

            ' Any failure while building the string still lets the order go ahead, with "err" in
            ' place of the status.
            Statut = "err"

        End Try

        Dim BoolTimeOut As Boolean

        BoolTimeOut = FormA.accespageTimeOut("https://www.vendor.example/ventesfermees.html", 5000)
        Dim BoolTimeOutSC As Boolean
        BoolTimeOutSC = FormA.accespageTimeOut("http://d.vendor-mirror.example/ventesfermees.html", 3000)

        ' A payment page opens only when both probes return False; otherwise the generic order
        ' page opens instead.
        If Not BoolTimeOut And Not BoolTimeOutSC Then
            If RadioButtonTL.Checked = True Then
                ' The status string reaches only the TL orders, here as PayPal's custom field; the
                ' CD and USB links below carry no status.
                If RadioButtonPaypal.Checked Then FormA.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=YOUR_PAYPAL_MERCHANT_ID&item_name=LorneBex&lc=FR&item_number=0001&amount=19%2e90&no_shipping=1&cancel_return=http%3a%2f%2fwww%2evendor%2eexample%2flogic%2ehtml&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & Statut)
                If RadioButtonCB.Checked Then
                    Const PRIX As Integer = 1990
                    Dim QTE As Integer = 1
                    ' (1990 / 100 + 1) * 100 evaluates as a Double near 2090, and its ToString
                    ' text is sent as tpl.
                    Dim _Parametre_GET As String = Trim(((PRIX / 100 + QTE) * 100).ToString)
                    FormA.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & _Parametre_GET & "&nbl=1&idp=01&ns=" & Statut)
                End If
            End If

            ' The product checks are separate Ifs, so the page opened depends on which of TL, CD
            ' and USB are checked.
            If RadioButtonCD.Checked = True Then
                If RadioButtonPaypal.Checked Then FormA.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=YOUR_PAYPAL_MERCHANT_ID&item_name=CD%2dROM%20LorneBex&lc=FR&item_number=001CD&amount=25%2e90&no_shipping=0&cancel_return=http%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8")
                If RadioButtonCB.Checked Then FormA.LancerPageWeb3("https://secure.payplug.com/p/YOUR_PAYPLUG_CD_LINK")
            End If

            If RadioButtonUSB.Checked = True Then
                If RadioButtonPaypal.Checked Then FormA.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=YOUR_PAYPAL_MERCHANT_ID&item_name=LorneBex%20sur%20Cle%20USB&lc=FR&item_number=009USB&amount=25%2e90&no_shipping=0&cancel_return=http%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8")
                If RadioButtonCB.Checked Then FormA.LancerPageWeb3("https://secure.payplug.com/p/YOUR_PAYPLUG_USB_LINK")
            End If
        Else
            'en cas de time out
            FormA.LancerPageWeb3("https://www.vendor.example/commande.html")

        End If

    End Sub


    ''' <summary>
    ''' Setting Courrier triggers its handler, which unchecks card and PayPal before the mail order
    ''' form opens.
    ''' </summary>
    Sub CommandeCourrier()
        RadioButtonCourrier.Checked = True
        FormA.LancerPageWeb3("https://www.vendor.example/logiciels/Bon-Commande/CommandeTorbevel-tl-cd-usb.htm")
    End Sub

    Private Sub Label3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LabelLienAlternatif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelLienAlternatif.Click
        ' Opens the alternative-link dialog modally; the label is visible only after more than
        ' five Image1 clicks.
        Dim FFormLienAlternatif As New LienAlternatif
        FFormLienAlternatif.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        FormA.LancerPageWeb3("https://www.vendor.example/logiciels/CGV/CGV-Torbevel.htm")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButtonCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCB.CheckedChanged

        ' Card and PayPal each clear Courrier when checked. The tooltip text names the other
        ' method when this one is unchecked.
        If RadioButtonCB.Checked = True Then
            RadioButtonCourrier.Checked = False
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Bold)
            ToolTip1.SetToolTip(Image1, "Achat sécurisé par Carte Bancaire")
        Else
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Regular)
            ToolTip1.SetToolTip(Image1, "Achat sécurisé par Paypal")
        End If

    End Sub

    Private Sub RadioButtonPaypal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPaypal.CheckedChanged
        If RadioButtonPaypal.Checked = True Then
            RadioButtonCourrier.Checked = False
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Bold)
            ToolTip1.SetToolTip(Image1, "Achat sécurisé par Paypal")
        Else
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Regular)
            ToolTip1.SetToolTip(Image1, "Achat sécurisé par Carte Bancaire")
        End If

    End Sub

    Private Sub RadioButtonCourrier_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCourrier.CheckedChanged
        If RadioButtonCourrier.Checked = True Then
            RadioButtonCourrier.Font = New Font(RadioButtonCourrier.Font, FontStyle.Bold)
        Else
            RadioButtonCourrier.Font = New Font(RadioButtonCourrier.Font, FontStyle.Regular)
        End If

        ' Clears both online methods, keeping mail exclusive of them.
        If RadioButtonCourrier.Checked = True Then
            RadioButtonCB.Checked = False
            RadioButtonPaypal.Checked = False
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Shows Label2's own tooltip near its lower right for 8000 ms. MouseLeave below hides it
        ' early.
        ToolTip1.Show(ToolTip1.GetToolTip(Label2), Label2, Label2.Width - 50, Label2.Height - 10, 8000)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        ToolTip1.Hide(Label2)
    End Sub

    ''' <summary>
    ''' Works in cents: 1990 becomes "19,90", and with CD or USB checked 2590 becomes "25,90". Mid
    ''' splits off the last two digits as cents, so this relies on prix having at least three
    ''' digits, which the 1990 base guarantees.
    ''' </summary>
    Private Sub calculLabelTotalTTC()

        Dim prix As Decimal = 1990
        If RadioButtonCD.Checked Then prix = prix + 600
        If RadioButtonUSB.Checked Then prix = prix + 600
        Dim chaine As String = Mid(prix.ToString, 1, prix.ToString.Length - 2) + "," + Mid(prix.ToString, prix.ToString.Length - 1, 2)
        LabelTotalTTC.Text = "Total TTC  : " + chaine + " €"

    End Sub

    Private Sub RadioButtonTL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTL.CheckedChanged
        If RadioButtonTL.Checked = True Then
            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Bold)
        Else
            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Regular)
        End If
        ' Each product handler recomputes the total, so the label follows every check change.
        calculLabelTotalTTC()
    End Sub

    Private Sub RadioButtonCD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCD.CheckedChanged
        If RadioButtonCD.Checked = True Then
            RadioButtonCD.Font = New Font(RadioButtonCD.Font, FontStyle.Bold)
        Else
            RadioButtonCD.Font = New Font(RadioButtonCD.Font, FontStyle.Regular)
        End If
        calculLabelTotalTTC()
    End Sub

    Private Sub RadioButtonUSB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonUSB.CheckedChanged
        If RadioButtonUSB.Checked = True Then
            RadioButtonUSB.Font = New Font(RadioButtonUSB.Font, FontStyle.Bold)
        Else
            RadioButtonUSB.Font = New Font(RadioButtonUSB.Font, FontStyle.Regular)
        End If
        calculLabelTotalTTC()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Shows the deve form modally.
        Dim Fdebloquer As New deve
        Fdebloquer.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Starts the mail order path.
        CommandeCourrier()
    End Sub
End Class
