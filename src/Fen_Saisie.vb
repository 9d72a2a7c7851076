''' <summary>
''' Input form that searches for the base salary yielding the entered net salary, then opens the
''' results form.
''' </summary>
Public Class Fen_Saisie

    Public NomEmploye As String
    Public SalaireNetCalcule As Integer
    Private SalaireNetDonne As Integer
    Public SalaireDeBase As Integer
    Private SurSalaire As Integer
    Private PrimeAnciennete As Integer
    Private SommeAutresPrimes As Integer
    Public ValeurQuestionCadre As Single
    Private ValeurChargeFamille As Integer
    Private ValeurFraisReelsExposes As Integer
    Private ValeurVoLogement As Integer
    Private ValeurVoTransport As Integer
    Private ValeurDomesticite As Integer
    Public ValeurIndemLogment As Integer
    Public ValeurIndemTransport As Integer
    Public ValeurIndemFonction As Integer
    Private AutresRevenusExo As Integer
    Private tran0 As Integer
    Private tran30000 As Integer
    Private tran30100 As Integer
    Private tran50000 As Integer
    Private tran50100 As Integer
    Private tran80000 As Integer
    Private tran80100 As Integer
    Private tran120000 As Integer
    Private tran120100 As Integer
    Private tran170000 As Integer
    Private tran170100 As Integer
    Private tran250000 As Integer
    Public ValeurSommeDesAvantagesEnNature As Integer
    Private ValeurSommeDesIndemnite As Integer
    Public RemunerationTotale As Integer
    Public RemunerationEnArgent As Integer
    Private SalaireBrutCalculCnss As Integer
    Public SalaireBaseFiscal As Integer
    Public CnssCalcule As Integer
    Public CnssAPayer As Integer

    Public SalaireBrut As Integer
    Public ExoIndemLogement As Integer
    Public ExoIndemTransport As Integer
    Public ExoIndemFonction As Integer
    Public ExoIndemniteTotale As Integer
    Public ValeurAbattementForfaitaire As Integer
    Private SalaireImposable1 As Integer
    Private ResteModulo As Integer
    Public SalaireImposable As Integer
    Public IutsBrut As Integer
    Public IutsNet As Integer


    ''' <summary>
    ''' End stops the whole process at once, without raising form closing events.
    ''' </summary>
    Public Sub ButtonQuitter_Click(sender As Object, e As EventArgs) Handles ButtonQuitter.Click
        End
    End Sub


    Public Sub Fen_Saisie_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Au chargement de la fenetre de saisie
        'Je veux voir tous les champs masques
        'sauf les textbox de montant a Zero . L'utilisateur fera lui meme sa saisie en enlevant au besoins le zero

        CheckBoxAjoutFraisReels.Checked = False
        CheckBoxAjoutDomesticites.Checked = False
        LabelDomesticites.Hide()
        TextBoxDomesticites.Hide()
        LabelFraisReelsExposes.Hide()
        TextBoxFraisReelsExposes.Hide()
        ' Every amount box the calculation reads starts at 0, including the hidden ones, so the
        ' string-to-number conversions in the loop find a number and a blank section contributes
        ' nothing.
        TextBoxDomesticites.Text = 0
        TextBoxFraisReelsExposes.Text = 0
        TextBoxIndemniteFonction.Text = 0
        TextBoxIndemniteLogement.Text = 0
        TextBoxIndemniteTransport.Text = 0
        TextBoxVoLogement.Text = 0
        TextBoxVoTransport.Text = 0
        TextBoxSalaireNet.Text = 0
        TextBoxSurSalaire.Text = 0
        TextBoxPrimeDAnciennete.Text = 0
        TextBoxSommeAutresPrimes.Text = 0
        TextBoxAutresRevenusExo.Text = 0

    End Sub

    Public Sub CheckBoxAjoutFraisReels_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAjoutFraisReels.CheckedChanged
        If (CheckBoxAjoutFraisReels.Checked = True) Then
            'Si l'utilisateur coche sur la case a cocher.
            'On affiche le label "Frais Reels exposés" ainsi que la zone de texte permettant
            '   de saisir le montant des Frais Reels exposés

            LabelFraisReelsExposes.Show()
            TextBoxFraisReelsExposes.Show()
            ' Reset to 0 each time the box is shown, so a new entry starts from zero.
            TextBoxFraisReelsExposes.Text = 0

        Else
            LabelFraisReelsExposes.Hide()
            TextBoxFraisReelsExposes.Hide()
            ' A hidden amount no longer counts in the calculation.
            TextBoxFraisReelsExposes.Text = 0

        End If

    End Sub

    Public Sub CheckBoxAjoutDomesticites_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAjoutDomesticites.CheckedChanged
        If (CheckBoxAjoutDomesticites.Checked = True) Then
            'Si l'utilisateur coche sur la case a cocher.
            'On affiche le label "Domesticites" ainsi que la zone de texte permettant
            '   de saisir le montant des Domesticites

            LabelDomesticites.Show()
            TextBoxDomesticites.Show()
            ' Reset to 0 each time the box is shown, so a new entry starts from zero.
            TextBoxDomesticites.Text = 0

        Else
            LabelDomesticites.Hide()
            TextBoxDomesticites.Hide()
            ' A hidden amount no longer counts in the calculation.
            TextBoxDomesticites.Text = 0

        End If

    End Sub

    Public Sub TextBoxFraisReelsExposes_Leave(sender As Object, e As EventArgs) Handles TextBoxFraisReelsExposes.Leave
        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxFraisReelsExposes.Text) = False Or TextBoxFraisReelsExposes.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.Information, "Message d'erreur")

            TextBoxFraisReelsExposes.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Returns the smallest of the three. Ties on the smallest value return one of the tied
    ''' arguments, and when all three are equal the final Else returns Nombre1.
    ''' </summary>
    Public Function min3(Nombre1 As Integer, Nombre2 As Integer, Nombre3 As Integer) As Integer

        'Déterminer le minimum de trois valeurs
        If (Nombre1 < Nombre2) And (Nombre1 < Nombre3) Then
            Return Nombre1
        ElseIf (Nombre2 < Nombre1) And (Nombre2 < Nombre3) Then
            Return Nombre2
        ElseIf (Nombre3 < Nombre1) And (Nombre3 < Nombre2) Then
            Return Nombre3
        ElseIf (Nombre1 = Nombre2) And (Nombre1 < Nombre3) Then
            Return Nombre1
        ElseIf (Nombre1 = Nombre3) And (Nombre1 < Nombre2) Then
            Return Nombre1
        ElseIf (Nombre2 = Nombre3) And (Nombre2 < Nombre1) Then
            Return Nombre2
        Else
            Return Nombre1
        End If
    End Function

    ''' <summary>
    ''' When both are equal, Valeur1 is returned.
    ''' </summary>
    Public Function min2(Valeur1 As Integer, valeur2 As Integer) As Integer
        'Déterminer le minimum de deux valeurs
        If (Valeur1 < valeur2) Then
            Return Valeur1
        ElseIf (valeur2 < Valeur1) Then
            Return valeur2
        Else
            Return Valeur1
        End If
    End Function


    Public Sub ButtonLancerCalcul_Click(sender As Object, e As EventArgs) Handles ButtonLancerCalcul.Click


        NomEmploye = TextBoxNomEmploye.Text
        ' The loop adds 1 before its first evaluation, so this value itself is never tested.
        SalaireDeBase = 1000
        'La variable salaire de base est initialisee avec 1000

        'Condition portant sur la validation finale. Si le texte saisi par l'utilisateur pour indique si 
        '   st cadre supérieur est différent de OUI ou NON alors le calcul n'est pas lancé
        'Si le Salaire net saisi par l'utilisateur egal a ZERO alors le calcul n'est pas lancé

        'Verifier que le champ ValeurQuestionCadre est au moins renseigner
        If (ComboBoxValeurQuestionCadre.Text <> "OUI" And ComboBoxValeurQuestionCadre.Text <> "NON") Or (TextBoxSalaireNet.Text = 0) Then
            MsgBox("Veuillez renseigner la valeur Cadre Supérieur ou  un Salaire net different de zéro et au moins égale à 30000",
                    vbInformation, "Erreur Cadre Supérieur")

        Else

            ' Search loop: each pass raises the base salary by 1 and recomputes the whole payroll,
            ' so the first candidate is 1001. It stops when the computed net equals the entered
            ' net exactly, or once the computed net is 100 above it: when the taxable salary
            ' steps up by 100, the net falls back by at most the tax on that step, 25, so a net
            ' passed by 100 is never met again. Every input is reread on each pass, and the
            ' fields keep the values of the matching pass when FormResultat is shown.
            Do


                SalaireDeBase = SalaireDeBase + 1
                'Changer le curseur de la souris en sablier
                Me.Cursor = Cursors.AppStarting


                '####################################################
                '                Traitement des avantages en nature
                '######################################################

                'Calculer la valeur en argent des frais reelsExposés
                'Covertir directement la valeur saisie par l'utilisateur en Entiee
                ValeurFraisReelsExposes = TextBoxFraisReelsExposes.Text

                'Calculer la valeur en argent du Vo Logement
                'Convertir la valeur saisie par l'utilisateur en Double puis diviser par 240.Cela équivaut à multiplier par 0,00416666666666667

                ValeurVoLogement = TextBoxVoLogement.Text * 0.004166666666666667

                'Calculer la valeur en argent du Vo Transport
                'Convertir la valeur saisie par l'utilisateur en Double puis diviser par 240.Cela équivaut à multiplier par 0,00416666666666667
                ValeurVoTransport = TextBoxVoTransport.Text * 0.004166666666666667

                'Calculer la valeur en argent de la valeur en argent des Domesticité 
                'Convertir la valeur saisie par l'utilisateur en Double puis multiplier par 1,19.Le resultat final est un en nombre entier
                ValeurDomesticite = TextBoxDomesticites.Text * 1.19

                'Calculer la somme des differents avantages en nature
                'Elle est utiliser pour le calcul de la Rume totale
                ValeurSommeDesAvantagesEnNature = (ValeurFraisReelsExposes + ValeurVoLogement + ValeurVoTransport + ValeurDomesticite)

                '####################################################
                '                Traitement de des indemnites
                '######################################################

                'Récupérer dans la variable ValeurIndemFonction la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                ValeurIndemFonction = TextBoxIndemniteFonction.Text


                'Récupérer dans la variable ValeurIndemLogment la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                ValeurIndemLogment = TextBoxIndemniteLogement.Text

                'Récupérer dans la variable ValeurIndemTransport la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                ValeurIndemTransport = TextBoxIndemniteTransport.Text

                'La valeur en argent de la valeur en argent des Indemnites est obtenue en calculant la somme des differentes indemnites
                ValeurSommeDesIndemnite = (ValeurIndemFonction + ValeurIndemLogment + ValeurIndemTransport)

                '####################
                '####    Exonerations #######


                'Les valeurs servant aux differentes comparaison sont affectees aux differentes variables utilisées pour ce
                '       calcul d'où leur appelation tran+ Borne
                tran0 = 0
                ' The bracket bounds are reassigned on every pass of the loop. They are the same
                ' values each time.
                tran30000 = 30000
                tran30100 = 30100
                tran50000 = 50000
                tran50100 = 50100
                tran80000 = 80000
                tran80100 = 80100
                tran120000 = 120000
                tran120100 = 120100
                tran170000 = 170000
                tran170100 = 170100
                tran250000 = 250000

                '#########################################
                '###Traitement des primes et indemnites
                '################################################

                'Récupérer dans la variable PrimeAnciennete la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                PrimeAnciennete = TextBoxPrimeDAnciennete.Text

                'Récupérer dans la variable AutresRevenusExo la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                AutresRevenusExo = TextBoxAutresRevenusExo.Text

                'Récupérer dans la variable SurSalaire la valeur saisie par l'utilisateur
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                SurSalaire = TextBoxSurSalaire.Text

                'Récupérer dans la variable SommeAutresPrimes la valeur saisie par l'utilisateur.
                'Convertir directement la valeur saisie par l'utilisateur en Entier
                SommeAutresPrimes = TextBoxSommeAutresPrimes.Text

                ' Every amount is added as an Integer, so any decimals typed in the boxes are
                ' already rounded here.
                RemunerationTotale = (SalaireDeBase + ValeurSommeDesAvantagesEnNature + ValeurSommeDesIndemnite + PrimeAnciennete + SommeAutresPrimes + SurSalaire + AutresRevenusExo)
                ' Benefits in kind count toward the CNSS gross and the tax, but only the cash part
                ' is paid out. Removing them here keeps them out of the computed net.
                RemunerationEnArgent = (RemunerationTotale - ValeurSommeDesAvantagesEnNature)

                'Récupérer dans le salaire brut de calcul de la Cnss (calcul brut)
                'Le salaire brut de calcul de la Cnss est egal a la rémunération totale

                SalaireBrutCalculCnss = RemunerationTotale

                'Récupérer dans la variable SalaireBaseFiscal la valeur du Salaire de Base Fiscal
                'Pour cela, en aditionnant 
                '   SalaireDeBase ; Prime d'ancienneté ;Sur Salaire
                'ces éléments salariaux ont un caractère choratique


                SalaireBaseFiscal = SalaireDeBase + PrimeAnciennete + SurSalaire


                '####################"
                '' Calcul des valeurs de la CNSS

                If CheckBoxSansCnss.Checked Then
                    ' With both set to zero, SalaireBrut equals the total remuneration and nothing
                    ' is deducted from the net for CNSS.
                    CnssCalcule = 0
                    CnssAPayer = 0
                Else
                    'Calculer la valeur à payer par la CNSS
                    'Pour cela, prendre le plus petit de trois valeurs qui sont
                    '   5,5% du salaire brut
                    '   44000
                    '   8% du salaire de base

                    CnssCalcule = min3(SalaireBrutCalculCnss * 0.055, 44000, SalaireBaseFiscal * 0.08)
                    ' This differs from CnssCalcule only by dropping the 8% of fiscal base cap.
                    ' CnssCalcule lowers the gross used for tax, while CnssAPayer is what comes
                    ' off the net.
                    CnssAPayer = min2(SalaireBrutCalculCnss * 0.055, 44000)
                End If


                ' This is the gross after the capped CNSS and before exemptions. The percentage
                ' caps on the three allowance exemptions are taken on this value.
                SalaireBrut = RemunerationTotale - CnssCalcule

                '#########################################################################
                '''''''''####################################################################

                '################################
                'Calcul du Salaire Imposbales
                '######################################


                '######################################
                'Traitement des Exonerations


                'Determiner la valeur exoneré sur l'Indemnite de Logement
                'La valeur devant etre exoneree sur l'indemnite de Logement est le Minimum entre 
                '          20% du salaire brut
                '          75000
                '          Valeur de l'Indemnite de Logement

                ExoIndemLogement = min3(ValeurIndemLogment, 75000, SalaireBrut * 0.2)


                'Determiner la valeur exoneré sur l'Indemnite de Transport
                'La valeur devant etre exoneree sur l'indemnite de transport est le Minimum entre 
                '          5% du salaire brut
                '          30000
                '          Valeur de l'Indemnite de Transport

                ExoIndemTransport = min3(ValeurIndemTransport, 30000, SalaireBrut * 0.05)

                'Determiner la valeur exoneré sur l'Indemnite de fonction
                'La valeur devant etre exoneree sur l'indemnite de fonction est le Minimum entre 
                '          5% du salaire brut
                '          50000
                '          Valeur de l'Indemnite de fonction

                ExoIndemFonction = min3(ValeurIndemFonction, 50000, SalaireBrut * 0.05)

                'Determiner la somme des Exonerations sur les differentes Indemnites
                ExoIndemniteTotale = (ExoIndemFonction + ExoIndemLogement + ExoIndemTransport + AutresRevenusExo)


                'Valeur de l'abattement forfaitaire 20% SBF 
                'Calculer la valeur de abattement forfaitaire =  20% du Salaire de Base Fiscal
                'Type salaire cadre
                'Calculer la valeur de abattement forfaitaire =   25% du Salaire de Base Fiscal
                'Type salaire non cadre

                'Determiner le type de salaire (Cadre ou non Cadre) # Cadre = Cadre Superieur
                If ComboBoxValeurQuestionCadre.Text = "OUI" Then
                    ' The flat-rate deduction is 20% of the fiscal base for OUI.
                    ValeurQuestionCadre = 0.2

                ElseIf ComboBoxValeurQuestionCadre.Text = "NON" Then
                    ' The flat-rate deduction is 25% of the fiscal base for NON.
                    ValeurQuestionCadre = 0.25
                End If

                ' With a fiscal base of 100000, this gives 20000 for OUI and 25000 for NON. The
                ' earlier check guarantees one of the two branches ran, so the rate is never left
                ' over from a previous value. The Single product is rounded to an Integer.
                ValeurAbattementForfaitaire = (SalaireBaseFiscal * ValeurQuestionCadre)

                'SalaiImposable doit etre multiple de 100F , Toujours obtenir un multiple de 100 
                ' en prenant dans le resultats final ou Salaire imposable , ses 2 derniers chiffres, que l'on remplace par 00
                '                   Modulo 
                '3e etape calcul du montant de IUTS_BRUT

                SalaireImposable1 = SalaireBrut - ExoIndemniteTotale - ValeurAbattementForfaitaire
                ' Truncates toward zero to a multiple of 100, e.g. 123456 Mod 100 = 56, giving
                ' 123400. In VB, Mod keeps the sign of the dividend, so -150 gives -50 and the
                ' result is -100.
                ResteModulo = SalaireImposable1 Mod 100
                SalaireImposable = SalaireImposable1 - ResteModulo

                ' The taxable salary is always a multiple of 100, so no positive value falls
                ' between 30000 and 30100 or between the other paired bounds. Each added constant
                ' is the tax on the lower brackets: 2420 = 20000 × 0.121, 6590 = 2420 + 30000 ×
                ' 0.139, 12870 = 6590 + 40000 × 0.157, 22070 = 12870 + 50000 × 0.184, 39430 =
                ' 22070 + 80000 × 0.217. For example, 100000 gives 20000 × 0.157 + 6590 = 9730.
                If (SalaireImposable > tran0) And (SalaireImposable <= tran30000) Then
                    IutsBrut = 0
                ElseIf (SalaireImposable >= tran30100) And (SalaireImposable <= tran50000) Then
                    IutsBrut = (SalaireImposable - tran30000) * 0.121
                ElseIf (SalaireImposable >= tran50100) And (SalaireImposable <= tran80000) Then
                    IutsBrut = ((SalaireImposable - tran50000) * 0.139) + 2420
                ElseIf (SalaireImposable >= tran80100) And (SalaireImposable <= tran120000) Then
                    IutsBrut = ((SalaireImposable - tran80000) * 0.157) + 6590
                ElseIf (SalaireImposable >= tran120100) And (SalaireImposable <= tran170000) Then
                    IutsBrut = ((SalaireImposable - tran120000) * 0.184) + 12870
                ElseIf (SalaireImposable >= tran170100) And (SalaireImposable <= tran250000) Then
                    IutsBrut = ((SalaireImposable - tran170000) * 0.217) + 22070
                Else
                    ' Covers every taxable salary above 250000, at 25% on the excess.
                    IutsBrut = ((SalaireImposable - tran250000) * 0.25) + 39430
                End If


                '###############################
                'Determiner la valeur du IUTS-NET à partir de IUTS-BRUT     ###########

                'Recuperer la valeur de la variable ValeurChargeFamille à partir de choix de la variable NumericUpDownValeurChargeFamille
                ValeurChargeFamille = NumericUpDownValeurChargeFamille.Value


                ' The tax is reduced by 8, 10, 12 or 14% for 1 to 4 dependants. For example, 9730
                ' with 2 dependants gives 8757. The designer caps the control at 4.
                If ValeurChargeFamille = 0 Then
                    IutsNet = IutsBrut
                ElseIf ValeurChargeFamille = 1 Then
                    IutsNet = IutsBrut * 0.92
                ElseIf ValeurChargeFamille = 2 Then
                    IutsNet = IutsBrut * 0.9
                ElseIf ValeurChargeFamille = 3 Then
                    IutsNet = IutsBrut * 0.88
                ElseIf ValeurChargeFamille = 4 Then
                    IutsNet = IutsBrut * 0.86
                Else
                    IutsNet = 0
                End If

                '###############################
                'Determiner la valeur du SALAIRE-NET à calculer. L'objectif fixer est d'atteindre le salaire net saisi par l'utilisateur    ###########

                SalaireNetCalcule = RemunerationEnArgent - CnssAPayer - IutsNet
                'Récupérer dans la variable SalaireNetDonne la valeur saisie par l'utilisateur.
                'Convertir directement la valeur saisie par l'utilisateur en Entiee
                SalaireNetDonne = TextBoxSalaireNet.Text

            Loop While Not (SalaireNetCalcule = SalaireNetDonne) And SalaireNetCalcule < SalaireNetDonne + 100
            Me.Cursor = Cursors.Default

            If SalaireNetCalcule = SalaireNetDonne Then
                'Afficher la fenetre des resultats
                FormResultat.Show()
            Else
                MsgBox("Aucun salaire de base ne donne ce salaire net", vbInformation, "Erreur Salaire net")
            End If

        End If

    End Sub

    Public Sub TextBoxDomesticites_Leave(sender As Object, e As EventArgs) Handles TextBoxDomesticites.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxDomesticites.Text) = False Or TextBoxDomesticites.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxDomesticites.Text = 0
        End If

    End Sub

    Public Sub TextBoxVoLogement_Leave(sender As Object, e As EventArgs) Handles TextBoxVoLogement.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxVoLogement.Text) = False Or TextBoxVoLogement.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxVoLogement.Text = 0
        End If

    End Sub

    Public Sub TextBoxVoTransport_Leave(sender As Object, e As EventArgs) Handles TextBoxVoTransport.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxVoTransport.Text) = False Or TextBoxVoTransport.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxVoTransport.Text = 0
        End If

    End Sub

    Public Sub TextBoxIndemniteLogement_Leave(sender As Object, e As EventArgs) Handles TextBoxIndemniteLogement.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxIndemniteLogement.Text) = False Or TextBoxIndemniteLogement.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxIndemniteLogement.Text = 0
        End If

    End Sub

    Public Sub TextBoxIndemniteFonction_Leave(sender As Object, e As EventArgs) Handles TextBoxIndemniteFonction.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxIndemniteFonction.Text) = False Or TextBoxIndemniteFonction.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxIndemniteFonction.Text = 0
        End If

    End Sub

    Public Sub TextBoxIndemniteTransport_Leave(sender As Object, e As EventArgs) Handles TextBoxIndemniteTransport.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxIndemniteTransport.Text) = False Or TextBoxIndemniteTransport.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxIndemniteTransport.Text = 0
        End If

    End Sub


    Public Sub TextBoxSalaireNet_Leave(sender As Object, e As EventArgs) Handles TextBoxSalaireNet.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxSalaireNet.Text) = False Or TextBoxSalaireNet.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxSalaireNet.Text = 0
        End If

    End Sub

    Public Sub TextBoxSurSalaire_Leave(sender As Object, e As EventArgs) Handles TextBoxSurSalaire.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxSurSalaire.Text) = False Or TextBoxSurSalaire.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxSurSalaire.Text = 0
        End If

    End Sub

    Public Sub TextBoxPrimeDAnciennete_Leave(sender As Object, e As EventArgs) Handles TextBoxPrimeDAnciennete.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxPrimeDAnciennete.Text) = False Or TextBoxPrimeDAnciennete.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxPrimeDAnciennete.Text = 0
        End If

    End Sub

    Public Sub TextBoxSommeAutresPrimes_Leave(sender As Object, e As EventArgs) Handles TextBoxSommeAutresPrimes.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxSommeAutresPrimes.Text) = False Or TextBoxSommeAutresPrimes.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxSommeAutresPrimes.Text = 0
        End If

    End Sub

    Public Sub TextBoxAutresRevenusExo_Leave(sender As Object, e As EventArgs) Handles TextBoxAutresRevenusExo.Leave

        'On vereifie que la valeur saisie par l'utilisateur est bien un chiffre
        'On ne permet pas la saisie d'une chaine de caractere


        If IsNumeric(TextBoxAutresRevenusExo.Text) = False Or TextBoxAutresRevenusExo.Text = "" Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique",
                    MsgBoxStyle.OkOnly, "Message d'erreur")
            TextBoxAutresRevenusExo.Text = 0
        End If

    End Sub


End Class
