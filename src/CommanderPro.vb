' Runs an order dialog for the Chrono Sport software licence. The user chooses a licence tier, a
' delivery medium (download, CD or USB) and a payment method, and the dialog shows the matching
' total. Clicking the order image opens the matching PayPal checkout, a PayPlug hosted page or the
' vendor's own card-payment script in the browser through FrmChrono.LancerPageWeb3. It first
' probes two vendor pages and opens a product page instead if either one answers. Download
' purchases carry an identification string built by calculcle from values saved in the VB registry
' settings under "frte"/"ListItem". The shared flags LANCEMENT and NClic control when totals are
' computed and when the alternative-link label appears.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Public Class CommanderPro
    ''' <summary>
    ''' Counts clicks on the order image made after a payment method was chosen. Once it passes 4,
    ''' which happens on the fifth such click, LabelLienAlternatif is made visible and stays so for
    ''' the life of the form.
    ''' </summary>
    Public NClic As Integer = 0
    ''' <summary>
    ''' Stays True until the first Paint event. Until then calculLabelTotalTTC returns at once, so
    ''' CheckedChanged events raised while the form is being built do not write a total.
    ''' </summary>
    Public LANCEMENT As Boolean = True


    ''' <summary>
    ''' Builds the identification string passed as "custom"/"ns" for one-PC download orders. It
    ''' returns "" if any step throws, for example when CDbl cannot parse the stored VDS setting.
    ''' </summary>
    Private Function calculcle() As String
        Try
            Dim padChar As String
            Dim padChar2 As String
            Dim j As Double
            Dim k As Double

            ' The three GetSetting reads fall back to "X", "0" and "L" when the keys are absent,
            ' so a fresh install still yields a string.
            padChar = GetSetting("frte", "ListItem", "GCA", "X")
            j = CDbl(GetSetting("frte", "ListItem", "VDS", "0"))
            padChar2 = GetSetting("frte", "ListItem", "PCR", "L")
            ' Cos keeps the product within ±1e9, so k lies between 4135003837 and 5135003837 and
            ' always prints as ten digits. Example: VDS "0" gives cos(0)=1, so k = 1000000000 +
            ' 4135003837 = 5135003837.
            k = Math.Abs(Int(Math.Cos(j) * 1000000000)) + 4135003837
            Dim ss As String
            Dim Platforme As String
            Platforme = FrmChrono.getOSPlatForm()
            ' Str puts a leading space before a positive number, and Trim removes it. With the
            ' defaults the string starts "5135003837B-L-X-" and then adds the status and platform
            ' segments.
            ss = Trim(CStr(k)) & "B-" & padChar2 & "-" & padChar & "-" & Trim(Str(FrmChrono.STATUTL)) & "-" & Platforme
            Dim sspiece As String
            ' This stays "nwu" until Label2 is clicked; Label2_Click then stores "wu", so the
            ' segment shows whether the terms link was opened.
            sspiece = GetSetting("frte", "ListItem", "kjw", "nwu")
            ss = ss & "-" & sspiece & "-" & FrmChrono.VERSION_COURANTE
            ' Any spaces left, for example inside the platform or version text, become underscores
            ' so the value can be put into a URL query unencoded.
            Return Replace(ss, " ", "_")

        Catch e As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Dispatches the order to a payment page chosen by payment method, tier and medium. Nothing is
    ''' opened when neither payment radio button is checked.
    ''' </summary>
    Private Sub Image1_Click(sender As Object, e As EventArgs) Handles Image1.Click
        Dim paycode As String
        Dim platformeCourte As String
        Dim fraisDePortCB As String
        Dim fraisDePortPaypal As String
        Dim modeExpeditionCB As String
        Dim modeExpeditionPaypal As String
        Dim ext As String
        Dim extRechInternet As String

        If RadioButtonPaypal.Checked = False And RadioButtonCB.Checked = False Then
            MsgBox("Veuillez choisir 'Carte Bancaire' ou 'Paypal'")
        Else
            ' The counter goes up only when a payment method is chosen, so clicks that only bring
            ' up the message box do not count toward showing the alternative link.
            NClic += 1
            If NClic > 4 Then LabelLienAlternatif.Visible = True

            'verif connexion
            If Me.accespageTimeOut("https://www.vendor.example/ventesfermees.html", 3000) = False And Me.accespageTimeOut("http://mirror.vendor.example/ventesfermees.html", 3000) = False Then
                ' Reached only when neither probe page returns HTTP 200 within its 3000 ms
                ' timeout. VB "And" does not short-circuit, so both requests always run one after
                ' the other on the UI thread, and the click can block for about six seconds.
                If RadioButtonPaypal.Checked Then
                    Try

                        Dim Platforme As String
                        Platforme = FrmChrono.getOSPlatForm()
                        ' This is the default PayPal custom value for every tier. Only the one-PC
                        ' download branch below replaces it with the calculcle string.
                        paycode = "CUSTOM" & "-" & Platforme & "-" & FrmChrono.VERSION_COURANTE
                    Catch ex As Exception
                        paycode = ""
                    End Try

                    ' Download sets no_shipping=1 with a zero fee. CD and USB set no_shipping=0
                    ' and a 5.90 fee (encoded "5%2e90"), which matches the 590 cents added in
                    ' calculLabelTotalTTC. The suffix is appended to item_number, so one PC by USB
                    ' becomes "0016_1_USB".
                    If RadioButtonTL.Checked Then
                        fraisDePortPaypal = "0"
                        modeExpeditionPaypal = "1"
                        platformeCourte = "Logiciel%20"
                        extRechInternet = "_TL"
                    Else
                        If RadioButtonCD.Checked Then
                            fraisDePortPaypal = "5%2e90"
                            modeExpeditionPaypal = "0"
                            platformeCourte = "CD%20ROM%20"
                            extRechInternet = "_CD"
                        Else
                            If RadioButtonUSB.Checked Then
                                fraisDePortPaypal = "5%2e90"
                                modeExpeditionPaypal = "0"
                                platformeCourte = "Cle%20USB%20"
                                extRechInternet = "_USB"
                            End If
                        End If
                    End If

                    ' The two one-PC branches build the same URL. The download branch recomputes
                    ' paycode first, so only it sends the calculcle string.
                    If RadioButton1.Checked And RadioButtonTL.Checked Then
                        paycode = Me.calculcle()
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%201%20PC&lc=FR&undefined_quantity=1&item_number=0016_1" & extRechInternet & "&amount=39&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If
                    ' These tiers all use the same URL template and change only the item name,
                    ' item_number suffix and amount: 39, 49, 59, 69, 79, 99 and 149 euros. The
                    ' shipping fields were set above.
                    If RadioButton1.Checked And (RadioButtonCD.Checked Or RadioButtonUSB.Checked) Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%201%20PC&lc=FR&undefined_quantity=1&item_number=0016_1" & extRechInternet & "&amount=39&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If


                    If RadioButton3.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%202%20PC&lc=FR&item_number=0016_2" & extRechInternet & "&amount=49&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If

                    If RadioButton4.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%203%20PC&lc=FR&item_number=0016_3" & extRechInternet & "&amount=59&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If

                    If RadioButton5.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%204%20PC&lc=FR&item_number=0016_4" & extRechInternet & "&amount=69&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If

                    If RadioButton6.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%205%20PC&lc=FR&item_number=0016_5" & extRechInternet & "&amount=79&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If

                    If RadioButton7_10.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%2010%20PC&lc=FR&item_number=0016_10" & extRechInternet & "&amount=99&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If

                    ' This tier has no fixed licence count. Its item_number ends in "_Et" instead
                    ' of a number.
                    If RadioButton8.Checked Then
                        FrmChrono.LancerPageWeb3("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=PAYPAL_MERCHANT_ID&item_name=" & platformeCourte & "Chrono%20Sport%20Etablissement%20%28Nombre%20de%20postes%20illimite%29&lc=FR&item_number=0016_Et" & extRechInternet & "&amount=149&no_shipping=" & modeExpeditionPaypal & "&shipping=" & fraisDePortPaypal & "&cancel_return=https%3a%2f%2fwww%2evendor%2eexample&cn=Commentaires%20%c3%a9ventuels&currency_code=EUR&bn=PP%2dBuyNowBF&charset=UTF%2d8&custom=" & paycode)
                    End If
                End If

                ' The card branch is tested on its own after the PayPal branch. The handler at 451
                ' only clears the two radio buttons when RadioButton10 is checked, so the shown
                ' code does not keep them exclusive of each other.
                If RadioButtonCB.Checked Then

                    'DEBUT paiement PAYPLUG

                    Dim idPayp1licCB As String
                    Dim idPayp1licUSB As String
                    Dim idPayp2licCB As String
                    Dim idPayp2licUSB As String
                    Dim idPayp3licCB As String
                    Dim idPayp3licUSB As String
                    Dim idPayp4licCB As String
                    Dim idPayp4licUSB As String
                    Dim idPayp5licCB As String
                    Dim idPayp5licUSB As String
                    Dim idPayp10licCB As String
                    Dim idPayp10licUSB As String
                    Dim sommeEuro As String
                    Dim idEt As String
                    ' This surcharge is added to card payments for downloads only. CD and USB
                    ' orders go to fixed hosted pages that carry their own amounts.
                    Dim montantCom As Integer = 16

                    If (RadioButton1.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            paycode = Me.calculcle()
                            ' The amount is sent in cents: (39 + 16) × 100 = 5500 gives tpl=5500.
                            ' Only this one-PC download call also adds ns with the calculcle
                            ' string.
                            sommeEuro = Trim(((39 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=1&idp=016&ns=" & paycode)
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                ' Each tier and medium pair has its own fixed hosted-page link.
                                ' The download branches of the other tiers follow the same tpl/nbl
                                ' pattern with the tier's licence count.
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jtoG1yv")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd734kC")
                            End If
                        End If
                    End If
                    If (RadioButton3.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((49 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=2&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYtb58d")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7z7tc")
                            End If
                        End If
                    End If
                    If (RadioButton4.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((59 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=3&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYt21KU")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7WEb2")
                            End If
                        End If
                    End If
                    If (RadioButton5.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((69 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=4&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYtTBVu")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7xBkM")
                            End If
                        End If
                    End If
                    If (RadioButton6.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((79 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=5&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYtkDDo")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7y4d1")
                            End If
                        End If
                    End If
                    If (RadioButton7_10.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((99 + montantCom) * 100).ToString)
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=10&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYtipJ")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7l6H4")
                            End If
                        End If
                    End If
                    If (RadioButton8.Checked = True) Then
                        If (RadioButtonTL.Checked = True) Then
                            sommeEuro = Trim(((149 + montantCom) * 100).ToString)
                            ' The establishment tier sends nbl=ET instead of a number, with tpl =
                            ' (149 + 16) × 100 = 16500.
                            FrmChrono.LancerPageWeb3("https://www.vendor.example/IPNPPLG/pplg.php?tpl=" & sommeEuro & "&nbl=ET&idp=016")
                        Else
                            If (RadioButtonCD.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jYtSA3R")
                            End If
                            If (RadioButtonUSB.Checked = True) Then
                                FrmChrono.LancerPageWeb3("https://secure.payplug.com/p/jd7DEAx")
                            End If
                        End If
                    End If

                End If
            Else
                ' Runs when either probe page responds, in place of any checkout.
                FrmChrono.LancerPageWeb3("https://www.vendor.example/Chrono-Sport.html")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the alternative-link dialog modally, blocking this form until it closes.
    ''' </summary>
    Private Sub LabelLienAlternatif_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelLienAlternatif.Click
        LienAlternatif.ShowDialog()
    End Sub
    Private Sub Image2_Click(ByVal sender As Object, ByVal e As EventArgs)
        CommandeCourrier()
    End Sub

    ''' <summary>
    ''' Opens the printable mail-order form in the browser. It is shared by the image and label
    ''' click handlers below.
    ''' </summary>
    Private Sub CommandeCourrier()
        FrmChrono.LancerPageWeb3("https://www.vendor.example/logiciels/Bon-Commande/CommandeChrono-Sport.htm")
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs)
        CommandeCourrier()
    End Sub

    ''' <summary>
    ''' Shows the total in cents-based arithmetic and formats it with a comma as the decimal
    ''' separator.
    ''' </summary>
    Private Sub calculLabelTotalTTC()
        ' Skipped during form construction; see LANCEMENT.
        If LANCEMENT = True Then Exit Sub
        Dim totalht As Decimal

        totalht = 0

        ' The tier checks run in order, so if more than one were checked the last one would win.
        If Me.RadioButton1.Checked Then
            totalht = 3900 '1 pc
        End If

        If Me.RadioButton3.Checked Then totalht = 4900 ' 2 pc
        If Me.RadioButton4.Checked Then totalht = 5900 ' 3 pc
        If Me.RadioButton5.Checked Then totalht = 6900 ' 4 pc
        If Me.RadioButton6.Checked Then totalht = 7900 ' 5 pc
        If Me.RadioButton7_10.Checked Then totalht = 9900 ' 6 à 10 pc
        If Me.RadioButton8.Checked Then totalht = 14900 'etablissement
        ' CD and USB add 590 cents of postage; download adds nothing.
        If (Me.RadioButtonCD.Checked) Or (Me.RadioButtonUSB.Checked) Then totalht = totalht + 590

        ' Splits the cent string before its last two digits. Example: 3 PC by USB gives 5900 + 590
        ' = 6490, then "64" & "," & "90" shows "64,90 €".
        Dim sTotalTTC As String = Mid(totalht.ToString, 1, totalht.ToString.Length - 2) & "," & Mid(totalht.ToString, totalht.ToString.Length - 1, 2)
        LabelTotalTTC.Text = "Total TTC  : " & sTotalTTC & " €"
    End Sub


    ''' <summary>
    ''' These CheckedChanged handlers all follow one pattern. The event fires for both the radio
    ''' button being unchecked and the one being checked, so only the selected option stays bold,
    ''' and the total is recalculated each time.
    ''' </summary>
    Private Sub RadioButton1_2CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            RadioButton1.Font = New Font(RadioButton1.Font, FontStyle.Bold)
        Else
            RadioButton1.Font = New Font(RadioButton1.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            RadioButton3.Font = New Font(RadioButton3.Font, FontStyle.Bold)
        Else
            RadioButton3.Font = New Font(RadioButton3.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then

            RadioButton4.Font = New Font(RadioButton4.Font, FontStyle.Bold)
        Else
            RadioButton4.Font = New Font(RadioButton4.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then

            RadioButton5.Font = New Font(RadioButton5.Font, FontStyle.Bold)
        Else
            RadioButton5.Font = New Font(RadioButton5.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then

            RadioButton6.Font = New Font(RadioButton6.Font, FontStyle.Bold)
        Else
            RadioButton6.Font = New Font(RadioButton6.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton7_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7_10.CheckedChanged
        If RadioButton7_10.Checked Then

            RadioButton7_10.Font = New Font(RadioButton7_10.Font, FontStyle.Bold)
        Else
            RadioButton7_10.Font = New Font(RadioButton7_10.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    ''' <summary>
    ''' Opens the terms-of-sale page and calls FrmChrono.EnvoyerPHP2 with "WU".
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        FrmChrono.LancerPageWeb3("https://www.vendor.example/logiciels/CGV/CGV-Chrono-Sport.htm")
        FrmChrono.EnvoyerPHP2("WU", "")
        ' Writes the flag only while it still holds the default, so the stored value moves from
        ' "nwu" to "wu" once and is then left alone.
        If GetSetting("frte", "ListItem", "kjw", "nwu") = "nwu" Then SaveSetting("frte", "ListItem", "kjw", "wu")
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

        If RadioButton8.Checked Then

            RadioButton8.Font = New Font(RadioButton7_10.Font, FontStyle.Bold)
        Else
            RadioButton8.Font = New Font(RadioButton7_10.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonTL.CheckedChanged
        If RadioButtonTL.Checked Then

            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Bold)
        Else
            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCD.CheckedChanged
        If RadioButtonCD.Checked Then

            RadioButtonCD.Font = New Font(RadioButtonCD.Font, FontStyle.Bold)
        Else
            RadioButtonCD.Font = New Font(RadioButtonCD.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    ''' <summary>
    ''' Sets the bold or regular style to match the designer's initial choice for the tier, medium
    ''' and card groups. It does not compute the total; that waits for the first repaint.
    ''' </summary>
    Private Sub CommanderPro_Load(sender As Object, e As EventArgs) Handles Me.Load

        If RadioButton1.Checked Then
            RadioButton1.Font = New Font(RadioButton1.Font, FontStyle.Bold)
        Else
            RadioButton1.Font = New Font(RadioButton1.Font, FontStyle.Regular)
        End If
        If RadioButtonTL.Checked Then

            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Bold)
        Else
            RadioButtonTL.Font = New Font(RadioButtonTL.Font, FontStyle.Regular)
        End If
        If RadioButtonCB.Checked Then

            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Bold)
        Else
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Regular)
        End If
    End Sub


    ''' <summary>
    ''' Paint fires again on every repaint, but it only ever sets the flag to False, so the repeats
    ''' have no further effect.
    ''' </summary>
    Private Sub CommanderPro_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        LANCEMENT = False
    End Sub

    ''' <summary>
    ''' Choosing mail order checks RadioButton10, whose handler clears both online payment options,
    ''' and then opens the order form.
    ''' </summary>
    Private Sub Image2_Click_1(sender As Object, e As EventArgs) Handles Image2.Click
        RadioButton10.Checked = True
        CommandeCourrier()
    End Sub




    ''' <summary>
    ''' Returns True only when a response arrives with status 200 within time_out milliseconds.
    ''' Timeouts, connection failures and error statuses make GetResponse throw, and the empty Catch
    ''' blocks turn that into False.
    ''' </summary>
    Public Function accespageTimeOut(url As String, time_out As Integer) As Boolean
        Dim res As Boolean = False
        Try
            Dim req As Net.HttpWebRequest = DirectCast(Net.WebRequest.Create(url), Net.HttpWebRequest)

            ' The timeout is in milliseconds and covers the GetResponse call.
            req.Timeout = time_out
            Dim rep As Net.HttpWebResponse = DirectCast(req.GetResponse(), Net.HttpWebResponse)
            If rep.StatusCode = Net.HttpStatusCode.OK Then res = True
            rep.Close()
        Catch exp As Net.WebException
        Catch exp As Exception
        End Try

        Return res
    End Function


    Private Sub RadioButtonUSB_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonUSB.CheckedChanged
        If RadioButtonUSB.Checked Then

            RadioButtonUSB.Font = New Font(RadioButtonUSB.Font, FontStyle.Bold)
        Else
            RadioButtonUSB.Font = New Font(RadioButtonUSB.Font, FontStyle.Regular)
        End If
        Me.calculLabelTotalTTC()
    End Sub

    ''' <summary>
    ''' Checking card or PayPal clears the mail-order option. The reverse clearing is done in the
    ''' RadioButton10 handler.
    ''' </summary>
    Private Sub RadioButtonCB_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCB.CheckedChanged
        If RadioButtonCB.Checked Then
            RadioButton10.Checked = False
            Me.RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Bold)
        Else
            RadioButtonCB.Font = New Font(RadioButtonCB.Font, FontStyle.Regular)
        End If
    End Sub

    Private Sub RadioButtonPaypal_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonPaypal.CheckedChanged
        If RadioButtonPaypal.Checked Then
            RadioButton10.Checked = False
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Bold)
        Else
            RadioButtonPaypal.Font = New Font(RadioButtonPaypal.Font, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Checking mail order unchecks both online payment options, so an order-image click then shows
    ''' the "choose a payment method" message.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then

            RadioButton10.Font = New Font(RadioButton10.Font, FontStyle.Bold)
        Else
            RadioButton10.Font = New Font(RadioButton10.Font, FontStyle.Regular)
        End If
        If RadioButton10.Checked Then
            RadioButtonCB.Checked = False
            RadioButtonPaypal.Checked = False
        End If
    End Sub

    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click
        ' The tooltip is shown on click, not only on hover, near the label's lower right and for
        ' 8000 ms. MouseLeave hides it early.
        ToolTip1.Show(ToolTip1.GetToolTip(Label1), Label1, Label1.Width - 50, Label1.Height - 10, 8000)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        ToolTip1.Hide(Label1)
    End Sub

End Class
