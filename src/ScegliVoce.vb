Imports System.IO

''' <summary>
''' Voice, speech speed and default font settings dialog. The fields below copy the shared settings
''' when the form is built, so Button3 can put them back if the user leaves without confirming.
''' </summary>
Friend Class ScegliVoce
	Inherits System.Windows.Forms.Form
	Private res As Integer
	''' <summary>
	''' Counters and extremes read from and written back to basStrutture.SegnaVelocita. They are
	''' used only when basStrutture.blnUtente is set.
	''' </summary>
	Private NumeroScelteVeloce As Integer = 0
	Private NumeroScelteLento As Integer = 0
	Private VelMax As Integer = 0
	Private VelMin As Integer = 0
	Private NuovaVel As Integer = 0


	Dim oFontpredefinito As Font = basVisualizza.FontPredefinito
	Dim oNomeFontPredefinito As String = basApiLeggiXme.NomeFontPredefinito
	Dim oMisuraFontPredefinito As Single = basApiLeggiXme.MisuraFontPredefinito
	Dim oNomeVocePrincipale As String = basApiLeggiXme.NomeVocePrincipale
	Dim oParlante As String = basApiLeggiXme.Parlante
	Dim oIntParlante As Integer = basApiLeggiXme.intParlante

	Dim oVelocita As Integer = VoceSP.Velocita
	Dim fontRTB As New FontDialog
	Dim MioStile As FontStyle


	''' <summary>
	''' Item 0 is the "NESSUNA VOCE" placeholder, so the voice index is SelectedIndex minus 1. For
	''' example, item 3 maps to VoceSP.NomeCorto(2). Choosing the placeholder clears the voice names
	''' but leaves intParlante unchanged.
	''' </summary>
	Private Sub cbVoci_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbVoci.SelectedIndexChanged
		Try
			If cbVoci.SelectedIndex > 0 Then
				basApiLeggiXme.Parlante = cbVoci.Text
				basApiLeggiXme.NomeVocePrincipale = basApiLeggiXme.Parlante
				basApiLeggiXme.intParlante = cbVoci.SelectedIndex - 1
			Else
				basApiLeggiXme.Parlante = ""
				basApiLeggiXme.NomeVocePrincipale = ""
			End If
		Catch
			cbVoci.SelectedIndex = 0
			basApiLeggiXme.Parlante = ""
			basApiLeggiXme.NomeVocePrincipale = ""
		End Try
	End Sub

	Private Sub ScegliVoce_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
	End Sub

	Private Sub frmScegliVoce_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


		' Reloads the speed at Load time. btnOK compares against this value to decide whether the
		' user changed it.
		oVelocita = VoceSP.Velocita

		If basStrutture.blnUtente Then
			AnalizzaVelocita()
		End If

		Dim sb0 As Short
		sb0 = 0
		basApiLeggiXme.Parlante = sb0

		Dim intConta As Integer
		intConta = 0


		Dim s1 As Integer
			With Me.cbVoci
		.Items.Clear()
		.Items.Add("NESSUNA VOCE")
				' The loop bounds include both ends, so NumVoci+1 names are added after the
				' placeholder.
				For s1 = 0 To VoceSP.NumVoci
					cbVoci.Items.Add(VoceSP.NomeCorto(s1))
				Next s1

				'sceglie la voce

				If Not cbVoci.FindString(basApiLeggiXme.NomeVocePrincipale) = -1 And Not (basApiLeggiXme.NomeVocePrincipale = "") Then

					.Text = basApiLeggiXme.NomeVocePrincipale

				Else
					.SelectedIndex = 0
				End If

			End With


			txtVelocità.Text = VoceSP.Velocita


		MioStile = FontStyle.Regular

		' A stored size of 0 falls back to 12 points before the Font is built.
		If basApiLeggiXme.MisuraFontPredefinito = 0 Then _
			basApiLeggiXme.MisuraFontPredefinito = 12
		Try

			fontRTB.Font = New Font(basApiLeggiXme.NomeFontPredefinito, basApiLeggiXme.MisuraFontPredefinito, FontStyle.Regular)
		Catch ex As Exception
			MsgBox(ex.Message)
		End Try

		rtb.Font = fontRTB.Font

	End Sub


	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

		' Settings are saved before the voice check runs, so they are written even when the dialog
		' refuses to close.
		VoceSP.FermaVoce()
		basImpostazioni.SalvaImpostazioni()

		If basApiLeggiXme.NomeVocePrincipale = "" Then
			MsgBox("PRIMA DI INIZIARE" & vbCrLf & "DEVI SELEZIONARE UNA VOCE ITALIANA", MsgBoxStyle.Exclamation,)


		Else

			If Not cbVoci.FindString(basApiLeggiXme.NomeVocePrincipale) = -1 Then

				basApiLeggiXme.Parlante = basApiLeggiXme.NomeVocePrincipale

				'salva velocita
				If basStrutture.blnUtente Then
					'ad ogni velocita' diversa entro nelle scelte e le conteggio
					If VoceSP.Velocita <> oVelocita Then SalvaVelocita()

				End If

				basDiz.ScegliLingua()

				Me.Close()

			Else

				MsgBox("DEVI SELEZIONARE UNA VOCE ITALIANA", MsgBoxStyle.Exclamation,)

			End If

		End If

	End Sub


	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		'PROVA LA VOCE

		If Not basApiLeggiXme.NomeVocePrincipale = "" Then


			Try

				' Reads the text box aloud with the selected voice. Errors are ignored.
				VoceSP.ConEco(rtb, CStr(rtb.Text), -1)

			Catch ex As Exception

			End Try

		End If


	End Sub

	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


		' Without Project_4S.cfg there are no earlier settings to go back to, so the user either ends
		' the program or stays here.
		If Not File.Exists(basDiz.PercorsoOrtografici & "\Project_4S.cfg") Then
			Dim Bottone As Integer
			' Style 4+16 is a Yes/No box with the critical icon. A return of 6 means Yes, and End
			' then stops the whole program.
			Bottone = MsgBox("NON E' POSSIBILE PROSEGUIRE" & vbCrLf & "SENZA AVER SCELTO LE IMPOSTAZIONI DI BASE." & vbCrLf & vbCrLf & "CHIUDO IL PROGRAMMA?", 4 + 16,)
			If Bottone = 6 Then
				End
			Else
				Exit Sub
			End If

		Else

			' Restores the snapshot taken when the form was built, which undoes voice, font and
			' speed changes made here.
			basVisualizza.FontPredefinito = oFontpredefinito
			basApiLeggiXme.NomeFontPredefinito = oNomeFontPredefinito
			basApiLeggiXme.MisuraFontPredefinito = oMisuraFontPredefinito
			basApiLeggiXme.NomeVocePrincipale = oNomeVocePrincipale
			basApiLeggiXme.Parlante = oParlante
			basApiLeggiXme.intParlante = oIntParlante
			VoceSP.Velocita = oVelocita

			Me.Close()
		End If

	End Sub


	Private Sub ScegliFontPredefinito()
		Try
			fontRTB.Font = rtb.Font
			If fontRTB.ShowDialog = DialogResult.OK Then
				' The chosen family and size are kept, but the style is forced to Regular.
				Dim mioFPre As New Font(fontRTB.Font, FontStyle.Regular)
				rtb.Font = mioFPre
				rtb.SelectionFont = mioFPre

				basApiLeggiXme.MisuraFontPredefinito = fontRTB.Font.Size
				basApiLeggiXme.NomeFontPredefinito = fontRTB.Font.Name
				basVisualizza.FontPredefinito = mioFPre
			End If
		Catch Ex As Exception
			MsgBox(Ex.Message, 16,)
		End Try

	End Sub

	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		ScegliFontPredefinito()
	End Sub

	Private Sub btnPiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiu.Click

		' Each click moves the speed by one step, and it stays within -8 to 8.
		If VoceSP.Velocita < 8 Then VoceSP.Velocita += 1

		txtVelocità.Text = VoceSP.Velocita

	End Sub

	Private Sub btnMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeno.Click

		If VoceSP.Velocita > -8 Then VoceSP.Velocita -= 1

		txtVelocità.Text = VoceSP.Velocita
	End Sub

	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
		VoceSP.FermaVoce()
	End Sub


	Public Sub AnalizzaVelocita()
		' Positions 1 to 4 of SegnaVelocita hold the fast count, the slow count, the maximum speed
		' and the minimum speed, decoded by ANALIZZA_V.
		NumeroScelteVeloce = basStrutture.ANALIZZA_V(Mid(basStrutture.SegnaVelocita, 1, 1))
		NumeroScelteLento = basStrutture.ANALIZZA_V(Mid(basStrutture.SegnaVelocita, 2, 1))
		VelMax = basStrutture.ANALIZZA_V(Mid(basStrutture.SegnaVelocita, 3, 1))
		VelMin = basStrutture.ANALIZZA_V(Mid(basStrutture.SegnaVelocita, 4, 1))

	End Sub

	Private Sub SalvaVelocita()
		Dim i As Integer
		Try

			' A new lowest or highest speed replaces the stored extreme and adds one to its
			' counter. For example, with VelMin = -2 and a speed of -4, VelMin becomes -4 and
			' NumeroScelteLento rises by one.
			If VoceSP.Velocita < VelMin Then
				VelMin = VoceSP.Velocita
				NumeroScelteLento += 1
			End If

			If VoceSP.Velocita > VelMax Then
				VelMax = VoceSP.Velocita
				NumeroScelteVeloce += 1
			End If


			' Each value is stored as one character. Values of 0 or more become Chr(64+v), so 3
			' gives "C". Negative values become Chr(96-v), so -4 gives "d". Position 5 holds the
			' current speed.
			Mid(basStrutture.SegnaVelocita, 1, 1) = Chr(64 + NumeroScelteVeloce)
			Mid(basStrutture.SegnaVelocita, 2, 1) = Chr(64 + NumeroScelteLento)
			If VelMax > -1 Then
				Mid(basStrutture.SegnaVelocita, 3, 1) = Chr(64 + VelMax)
			Else
				Mid(basStrutture.SegnaVelocita, 3, 1) = Chr(96 - VelMax)
			End If
			If VelMin > -1 Then
				Mid(basStrutture.SegnaVelocita, 4, 1) = Chr(64 + VelMin)
			Else
				Mid(basStrutture.SegnaVelocita, 4, 1) = Chr(96 - VelMin)
			End If

			If VoceSP.Velocita > -1 Then
				Mid(basStrutture.SegnaVelocita, 5, 1) = Chr(64 + VoceSP.Velocita)
			Else
				Mid(basStrutture.SegnaVelocita, 5, 1) = Chr(96 - VoceSP.Velocita)

			End If

		Catch ex As Exception

		End Try

		' The speed is stored before SalvaUtente runs and put back afterwards, so it ends at its
		' earlier value even if that call changes it.
		i = VoceSP.Velocita
		Try
			basStrutture.SalvaUtente(basStrutture.NomeAlunno, basStrutture.Classe)
		Catch ex As Exception
			MsgBox(ex.Message, 16,)
		End Try
		VoceSP.Velocita = i

	End Sub

End Class
