Imports CalculSetup

Public Class FFrequenceSollicitation

    Private Sub FFrequenceSollicitation_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Création d'un control ToolTip'
        Dim ToolTip1 As New ToolTip()
        ' Définition de divers paramètres
        ToolTip1.AutoPopDelay = 5000
        ' The tooltip appears after 1 s, stays 5 s, and shows even when the form is inactive.
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.ShowAlways = True
        ' Définition du ToolTip sur le controle spécifié'
        ToolTip1.SetToolTip(LabelFrequenceRelation, "Chenevière, P., Wiszuba, M. & Dumont, A.-G. 2005. Full-Scale Testing of Pavement Response by Use of Different Types of Strain Gauges. BCRA Conference 2005, Trondheim")

        ' The indicator is 1 for the speed relation; any other value opens the form in imposed
        ' mode.
        If StructureModule3.IndicateurFrequenceSollicitation = 1 Then
            RadioButtonConserverRelation.Checked = True
        Else
            RadioButtonImposerFrequence.Checked = True
            ' The value must lie between 0.10 and 100 (the control's minimum and default maximum),
            ' or the assignment throws; this sits outside the Try below, so the form fails to
            ' load.
            NumericUpDownFrequence.Value = StructureModule3.FrequenceSollicitation
        End If

        'Prise en compte de la définition de l'écran de l 'utilisateur du logiciel'
        Try
            'Determine the primary scren size 
            Dim resolution As Size = SystemInformation.PrimaryMonitorSize
            Dim workingArea As Rectangle = SystemInformation.WorkingArea
            ' Both checks below compare against this size taken before any change; the width step
            ' keeps the height already set.
            Dim formSize As Size = Me.Size

            'Adjust our form height
            'First test if the form is higher than the user screen
            If (workingArea.Height < formSize.Height) Then
                'Correction needed, is the screen higher than 600?
                If (workingArea.Height < 600) Then
                    'Yes, then the size will equal 600
                    Me.Size = New Size(formSize.Width, 600)
                Else
                    'No, then we'll adjust our form to the working area
                    Me.Size = New Size(formSize.Width, workingArea.Height)
                End If
            End If


            'Adjust our form width
            'First test if the form is wider than the user screen
            If (workingArea.Width < formSize.Width) Then
                'Correction needed, is the screen wider than 800?
                If (workingArea.Width < 800) Then
                    'Yes, then the size will equal 800
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    'No, then we'll adjust our form to the working area
                    Me.Size = New Size(workingArea.Width, Me.Size.Height)
                End If
            End If

        Catch ex As Exception
            'Silent exception
        End Try

        language()

    End Sub
    ''' <summary>
    ''' Checking one radio button unchecks the other, so both handlers fire and write the same
    ''' indicator value.
    ''' </summary>
    Private Sub RadioButtonImposerFrequence_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonImposerFrequence.CheckedChanged
        If RadioButtonImposerFrequence.Checked = True Then
            NumericUpDownFrequence.Enabled = True
            StructureModule3.IndicateurFrequenceSollicitation = 2
        Else
            StructureModule3.IndicateurFrequenceSollicitation = 1
            NumericUpDownFrequence.Enabled = False
        End If
    End Sub

    Private Sub RadioButtonConserverRelation_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonConserverRelation.CheckedChanged
        If RadioButtonConserverRelation.Checked = True Then
            StructureModule3.IndicateurFrequenceSollicitation = 1
        Else
            StructureModule3.IndicateurFrequenceSollicitation = 2
        End If
    End Sub

    ''' <summary>
    ''' Frequence is converted implicitly to Decimal under the current culture, so a non-numeric
    ''' string throws. Checking the radio button also enables the numeric box through its handler.
    ''' </summary>
    Public Sub activerChoixFrequence(Frequence As String)
        StructureModule3.IndicateurFrequenceSollicitation = 2
        RadioButtonImposerFrequence.Checked = True
        NumericUpDownFrequence.Value = Frequence
        StructureModule3.FrequenceSollicitation = Frequence
    End Sub
    Public Function language()
        If FHome.ChangeToFrancais.Checked = True Then
            'Fr
            Me.Text = "Détermination de la fréquence de sollicitation"
            Label1.Text = "Les enrobés bitumineux sont des matériaux visco-élastiques dont les propriétés mécaniques" & vbCrLf & "varient avec la température et la fréquence sous laquelle ils sont sollicitiés. Cette fréquence" & vbCrLf & "est fonction de la structure de chaussée et des caractéristiques de la charge."
            Label2.Text = "Le logiciel utilise la relation suivante: "
            ' For example, a load at 80 km/h gives 0.46 x 80 = 36.8 Hz.
            LabelFrequenceRelation.Text = "Fréquence (Hz)=0,46 x V"
            LabelFrequenceRelation2.Text = "avec V = la vitesse de la charge (km/h)"
            GroupBoxChoixFrequence.Text = "Fréquence de sollicitation"
            RadioButtonConserverRelation.Text = "Conserver la relation par défaut"
            RadioButtonImposerFrequence.Text = "Imposer la fréquence de sollicitation (en Hz) : "
            BoutonValider.Text = "VALIDER"
        Else
            'Uk
            Me.Text = "Determination of the frequency of solicitation"
            Label1.Text = "Bituminous asphalt mixes are viscoelastic materials whose mechanical properties vary with" & vbCrLf & "temperature and the frequency with which they are subjected to stress. This frequency depends on " & vbCrLf & "the pavement structure and load characteristics."
            Label2.Text = "The software uses the following relationship: "
            LabelFrequenceRelation.Text = "Frequency (Hz)=0,46 x V"
            LabelFrequenceRelation2.Text = "with V = speed of the load (km/h)"
            GroupBoxChoixFrequence.Text = "Frequency of solicitation"
            RadioButtonConserverRelation.Text = "Keep the default relationship"
            RadioButtonImposerFrequence.Text = "Impose the frequency of solicitation  (in Hz) : "
            BoutonValider.Text = "VALIDATE"

        End If

        ' Both language toggles on FHome stay disabled after this call; this form never re-enables
        ' them.
        FHome.ChangeToAnglais.Enabled = False
        FHome.ChangeToFrancais.Enabled = False
    End Function


    ''' <summary>
    ''' The radio handlers already write the indicator whenever the choice changes; only this button
    ''' stores the typed frequency.
    ''' </summary>
    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click

        If RadioButtonImposerFrequence.Checked = True Then
            StructureModule3.IndicateurFrequenceSollicitation = 2
            StructureModule3.FrequenceSollicitation = NumericUpDownFrequence.Value
        Else
            StructureModule3.IndicateurFrequenceSollicitation = 1
        End If
        Me.Close()
    End Sub
End Class
