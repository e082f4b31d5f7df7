Public NotInheritable Class AboutBox1


    ''' <summary>
    ''' Runs when the form loads, before it is first displayed, so the text reflects the language
    ''' flags as they stand at that moment.
    ''' </summary>
    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If General.English = True Then
            LabelProductName.Text = "zalbeTor-JALVETRA: Analysis tool to quantify the effect of superheavy vehicles"
            LabelCompanyName.Text = "NSERC Industrial Research Chair on heavy load/climate/pavement interaction at Université Valvovia"
            TextBoxDescription.Text = "ZALBETOR-JALVETRA LICENSE" & vbCrLf & vbCrLf & "ZALBETOR-JALVETRA is protected by copyright laws and international copyright treaties, as well as other intellectual property laws and treaties. ZALBETOR-JALVETRA is licensed, not sold. " & vbCrLf & vbCrLf & "GRANT OF LICENSE. When you install and use the ZALBETOR-JALVETRA you are granted the following rights:" & vbCrLf & vbCrLf & "ZALBETOR-JALVETRA is available free of charge. It may be freely reproduced and distributed as long as it is done for free. The licensee may not charge a fee for the distribution, use and sale of the product. " & vbCrLf & vbCrLf & "You may not reverse engineer, decompile or disassemble the ZALBETOR-JALVETRA, except and only if such activity is expressly permitted by applicable law. Any infringement or unauthorized use of the computer program and its documentation is subject to prosecution under the" & vbCrLf & vbCrLf & "The ownership and copyright with respect to the ZALBETOR-JALVETRA (including, but not limited to, images, photographs, text and sub-programs incorporated into the ZALBETOR-JALVETRA), the accompanying printed materials and any copies of the ZALBETOR-JALVETRA are owned by Valvovia University, while Alex Sample (hereinafter the designer) is the author of the software and its documentation." & vbCrLf & vbCrLf & "The ZALBETOR-JALVETRA is protected by copyright laws and international treaty provisions. Therefore, you should treat ZALBETOR-JALVETRA like any other copyrighted material." & vbCrLf & vbCrLf & "This software is provided 'as is' without warranty of any kind, either expressed or implied, to anyone who uses, reproduces or distributes it. Valvovia University and the developer disclaim all liability in connection with the use of the software." & vbCrLf & vbCrLf & "Consequently, you accept all risks related to its use and to the results obtained from its use or the consequences of its use with respect to the truthfulness, accuracy, reliability or any other aspect of the software. In the event of a defect, you assume the entire cost of correction, repair or maintenance of the Software. Valvovia University and the developer have no obligation to correct errors, make modifications, provide technical assistance or distribute updates.  Therefore, use of the software and the results obtained is at your own risk."
        ElseIf General.French = True Then
            ' The French strings follow the English block sentence for sentence, so a wording
            ' change in one language needs the same edit in the other. The French description also
            ' ends with one extra line break that the English one lacks.
            LabelProductName.Text = "zalbeTor-JALVETRA : Outil d'analyse pour quantifier l'effet des véhicules super-lourds"
            LabelCompanyName.Text = "Chaire de recherche industrielle CRSNG sur l’interaction charges lourdes/climat/chaussées  de l’Université Valvovia"
            TextBoxDescription.Text = "LICENCE ZALBETOR-JALVETRA" & vbCrLf & vbCrLf & "ZALBETOR-JALVETRA est protégé par les lois et les traités internationaux sur le droit d'auteur, ainsi que par d'autres lois et traités sur la propriété intellectuelle. ZALBETOR-JALVETRA est une licence, pas une vente. " & vbCrLf & vbCrLf & "LICENCE ACCORDÉE. Lorsque vous installez et utilisez ZALBETOR-JALVETRA, vous bénéficiez des droits suivants :" & vbCrLf & vbCrLf & "L'ZALBETOR-JALVETRA est disponible gratuitement, sans frais. Il peut être librement reproduit et distribué tant qu'il est fait gratuitement. Le titulaire de la licence ne peut pas demander de frais pour la distribution, l'utilisation et la vente du produit. " & vbCrLf & vbCrLf & "Vous ne pouvez pas faire de l'ingénierie inverse, décompiler ou désassembler l'ZALBETOR-JALVETRA, sauf et seulement si une telle activité est expressément autorisée par la loi applicable. Toute infraction ou utilisation non autorisée du logiciel et de sa documentation est passible de poursuites en vertu de la" & vbCrLf & vbCrLf & "La propriété et les droits d'auteur relatifs à l'ZALBETOR-JALVETRA (y compris, mais sans s'y limiter, les images, les photographies, les textes et les sous-programmes intégrés à l'ZALBETOR-JALVETRA), les documents imprimés qui l'accompagnent et toute copie de l'ZALBETOR-JALVETRA sont la propriété de l'Université Valvovia, tandis que Alex Sample (le concepteur) est l'auteur du logiciel et de sa documentation." & vbCrLf & vbCrLf & "Le ZALBETOR-JALVETRA est protégé par les lois sur le droit d'auteur et les dispositions des traités internationaux. Par conséquent, vous devez traiter ZALBETOR-JALVETRA comme tout autre matériel protégé par le droit d'auteur." & vbCrLf & vbCrLf & "Ce logiciel est fourni 'tel quel' sans garantie d'aucune sorte, expresse ou implicite, à quiconque l'utilise, le reproduit ou le distribue. L'Université Valvovia et le développeur déclinent toute responsabilité quant à l'utilisation du logiciel." & vbCrLf & vbCrLf & "En conséquence, vous acceptez tous les risques liés à son utilisation et aux résultats obtenus par son utilisation ou aux conséquences de son utilisation en ce qui concerne la véracité, l'exactitude, la fiabilité ou tout autre aspect du logiciel. En cas de défaut, vous assumez la totalité des coûts de correction, de réparation ou de maintenance du logiciel. L'Université Valvovia et le développeur n'ont aucune obligation de corriger les erreurs, d'apporter des modifications, de fournir une assistance technique ou de distribuer des mises à jour.  Par conséquent, l'utilisation du logiciel et les résultats obtenus sont à vos propres risques." & vbCrLf
        End If
        ' The version is a literal string, not read from the assembly, so it will not follow the
        ' project's assembly version and has to be edited by hand whenever that changes.
        LabelVersion.Text = "Version : 1.0.2.7"
        LabelCopyright.Text = My.Application.Info.Copyright

    End Sub

    ''' <summary>
    ''' Closing is this handler's only action; nothing in the dialog is saved or returned to the
    ''' caller.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
