' An About dialog whose texts are filled in French or English when it loads, depending on the
' French checkbox on FHome. Two link labels hand a web address and a mail address to the operating
' system, and the validate button closes the dialog.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.Devices
Public Class FApropos

	''' <summary>
	''' Closing only dismisses this dialog; nothing is saved or returned to the caller.
	''' </summary>
	Private Sub ButtonValider_Click(sender As System.Object, e As System.EventArgs) Handles ButtonValider.Click
		Me.Close()
	End Sub

	Private Sub LinkLabelsiteweb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelsiteweb.LinkClicked
		' Process.Start passes the address to the shell's default handler; any exception is
		' swallowed, so if the shell cannot open it the click silently does nothing instead of
		' crashing the dialog.
		Try
			System.Diagnostics.Process.Start("http://zalbetor.chaire.example/")
		Catch ex As Exception
		End Try
	End Sub

	Private Sub LinkLabelAdressemail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelAdressemail.LinkClicked
		' The mailto scheme opens the default mail client, with the same silent failure as the web
		' link.
		Try
			System.Diagnostics.Process.Start("mailto:zalbetor-me@chaire.example")
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' The language is read once, at load, so ticking or unticking the checkbox while this dialog
	''' is open leaves its texts unchanged until it is reopened.
	''' </summary>
	Private Sub FApropos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

		' The version number is a string literal, not read from the assembly, so it changes only
		' when this line is edited.
		LabelVersion.Text = "Version : " + "2.6"

		'Pour traduction
		If FHome.ChangeToFrancais.Checked = True Then
			' Both branches set the same controls, so a control added to one language must also be
			' added to the other or it keeps its designer text.
			Me.Text = "A propos de zalbetor-me"
			Me.Labeltextei3cme.Text = "zalbetor-me: logiciel mécaniste-empirique de conception de chaussées souples zalbetor"
			Me.Labelinfocomplement.Text = "Informations complémentaires :"
			Me.Labelequipe.Text = "Équipe de développement :"
			Me.GroupBoxContact.Text = "Informations et contacts"
			Me.Label_zalbetorME.Text = "Le logiciel zalbetor-me a été développé dans le cadre des travaux de la Chaire de recherche industrielle de CRNSG sur l'interaction charges lourdes, climat, chaussées. Il a été mis au point afin de s'adapter aux conditions d'exploitation tant rurales que municipales propres au Québec. Il a été développé en proche collaboration avec les partenaires de la Chaire et il permet l'intégration des résultats de recherche obtenus à l'Université Exemple et au Québec."
			Me.Label_zalbetor.Text = "La Chaire zalbeTor a pour objectif principal le développement de connaissances et d'outils permettant la maîtrise de la performance structurale et fonctionnelle des chaussées soumises à la sollicitation par les véhicules lourds dans le contexte climatique canadien."
			Me.LabelequipeZalreno.Text = "- Marc Tremblay, PhD (v.2019, v.2022)"
			Me.LabelequipeValbetix.Text = "- Luc Gagnon, PhD. (v.2016)"
			Me.LabelequipeGuy.Text = "- Jean Roy, ing. PhD., professeur"
			Me.LabelequipeJP.Text = "- Paul Martin, ing., Ph.D."
		Else
			' Any state of the checkbox other than checked falls through to English.
			Me.Text = "About zalbetor-me"
			Me.Labeltextei3cme.Text = "zalbetor-me: Software for mechanist-empirical  flexible pavement design zalbetor"
			Me.Labelinfocomplement.Text = "Additional information :"
			Me.Labelequipe.Text = "Development Team :"
			Me.GroupBoxContact.Text = "Information and contacts"
			Me.Label_zalbetorME.Text = "The zalbetor-me software was developed as part of the work of the CRNSG Industrial Research Chair on the interaction between heavy loads, climate and pavements. It was developed to adapt to both rural and municipal operating conditions specific to Quebec. It was developed in close collaboration with the Chair's partners and allows the integration of research results obtained at Example University and in Quebec."
			Me.Label_zalbetor.Text = "The main objective of the zalbeTor Chair is to develop knowledge and tools to control the structural and functional performance of pavements subjected to heavy vehicle loading in the Canadian climate context."
			Me.LabelequipeZalreno.Text = "- Marc Tremblay, PhD (v.2019, v.2022)"
			Me.LabelequipeValbetix.Text = "- Luc Gagnon, PhD. (v.2016)"
			Me.LabelequipeGuy.Text = "- Jean Roy, ing. PhD., professor"
			Me.LabelequipeJP.Text = "- Paul Martin, ing., Ph.D."
		End If

	End Sub

	Private Sub ButtonLicence_Click(sender As Object, e As EventArgs)

	End Sub

End Class
