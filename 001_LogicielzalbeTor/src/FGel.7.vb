' Handles the climate side of the frost form: the sixth-month freezing-index and duration boxes,
' loading a tab-separated daily air-temperature file for the third method, and the input checks
' run before calculating. A loaded file goes from a hidden two-column grid into
' DataGridViewMethode3 for display, into TableauValeur for the calculations, and onto series 0 of
' ChartGraphique, and then ActualiserlesCalculs runs. VerificateurChangementCase is set to 1
' during that bulk fill so the grid's change handler does not redraw once per cell. The two
' Verifier procedures only ever set VerificationErreur to 1, so the caller must reset it to 0
' before running them. The checks find bad input by colour: red text in the freezing-index boxes,
' orange or red backgrounds in the layer boxes.
Option Compare Text

Imports System.Globalization
Imports System.Data
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO
Imports System.Math


Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A non-numeric, non-empty entry turns the text red, and VerifierParamètreClimatique later
    ''' reads that red as an error; an empty box counts as valid and still rebuilds the monthly
    ''' function.
    ''' </summary>
    Private Sub TextBoxIGairMois6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxIGairMois6.TextChanged
        If Not IsNumeric(Me.TextBoxIGairMois6.Text) Then
            If Me.TextBoxIGairMois6.Text = "" Then
                Me.TextWarningTemperatureMethode2.Visible = False
                Me.TextBoxIGairMois6.ForeColor = Color.Black
                Call CreerFonctionMensuelle()
            Else
                Me.TextWarningTemperatureMethode2.Visible = True
                Me.TextBoxIGairMois6.ForeColor = Color.Red
            End If
        Else
            Me.TextWarningTemperatureMethode2.Visible = False
            Me.TextBoxIGairMois6.ForeColor = Color.Black
            If IsNumeric(Me.TextBoxDureeMois6.Text) Then
                ' The month's temperature is minus the freezing index over the duration, rounded
                ' to 2 places; for example 300 and 30 give -10. It is recomputed only when both
                ' boxes hold numbers.
                Me.TextBoxTemperatureMois6.Text = Math.Round(-Me.TextBoxIGairMois6.Text / Me.TextBoxDureeMois6.Text, 2)
                Call CreerFonctionMensuelle()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the freezing-index handler for the duration box; both share one warning label, so
    ''' valid input in either box hides it whatever the other box holds.
    ''' </summary>
    Private Sub TextBoxDureeMois6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDureeMois6.TextChanged
        If Not IsNumeric(Me.TextBoxDureeMois6.Text) Then
            If Me.TextBoxDureeMois6.Text = "" Then
                Me.TextWarningTemperatureMethode2.Visible = False
                Me.TextBoxDureeMois6.ForeColor = Color.Black
                Call CreerFonctionMensuelle()
            Else
                Me.TextWarningTemperatureMethode2.Visible = True
                Me.TextBoxDureeMois6.ForeColor = Color.Red
            End If
        Else
            Me.TextWarningTemperatureMethode2.Visible = False
            Me.TextBoxDureeMois6.ForeColor = Color.Black
            If IsNumeric(Me.TextBoxIGairMois6.Text) Then
                Me.TextBoxTemperatureMois6.Text = Math.Round(-Me.TextBoxIGairMois6.Text / Me.TextBoxDureeMois6.Text, 2)
                Call CreerFonctionMensuelle()
            End If
        End If
    End Sub

    Private Sub ButtonMeteo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMeteo.Click

        ' A non-zero series count converts to True; the two ChartSoulevement series are cleared
        ' only inside the loop, so only when ChartGraphique has more than one series.
        If Me.ChartGraphique.Series.Count Then
            Me.ChartGraphique.Series.Item(0).Points.Clear()
            For i As Integer = 1 To Me.ChartGraphique.Series.Count - 1 Step 1
                Me.ChartGraphique.Series.Item(i).Points.Clear()

                Me.ChartSoulevement.Series.Item(1).Points.Clear()
                Me.ChartSoulevement.Series.Item(0).Points.Clear()
            Next
        End If


        Dim path As String = ""
        Dim loadFile As New OpenFileDialog()
        Dim dgv As New DataGridView
        Dim NombreligneDonnee As Double
        Dim maxT As Double = 0.0
        Dim minT As Double = 0.0


        ' The dialog opens in the application folder, with a trailing backslash added if the path
        ' lacks one.
        ChDir(My.Application.Info.DirectoryPath)
        Dim repertoire As String = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(repertoire, 1) <> "\" Then
            repertoire = repertoire & "\"
        End If

        loadFile.InitialDirectory = repertoire

        loadFile.Filter = "txt files (*.txt)|*.txt"
        loadFile.FilterIndex = 1
        loadFile.RestoreDirectory = True

        ' If the dialog is cancelled, path stays empty, nothing is loaded, and only the final
        ' ActualiserlesCalculs call runs, on the charts already cleared above.
        If loadFile.ShowDialog() = DialogResult.OK Then

            path = loadFile.FileName
        End If

        dgv.Rows.Clear()

        ' This grid is never shown; it only collects the valid lines of the file as two text
        ' columns, hour and air temperature.
        dgv.ColumnCount = 2

        If path <> "" Then
            My.Computer.FileSystem.ReadAllText(path)

            Try
                Dim fileReader As System.IO.StreamReader = New IO.StreamReader(path)

                Dim line As String
                ' The file may use either comma or period as decimal mark, so values are rewritten
                ' to the separator of the current culture before IsNumeric and later conversions
                ' see them.
                Dim separator_Decimal As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
                Do
                    line = fileReader.ReadLine()
                    If (Not line Is Nothing) Then
                        Dim parts = line.Split(ControlChars.Tab)

                        ' Lines that do not split into exactly two fields on a tab, such as
                        ' headers or blank lines, are skipped.
                        If parts.Length = 2 Then

                            'Verifier le format des données afin d'être le même que l'option du système choisi
                            ' vérification séparateur décimal de la chaine actuel
                            Dim words() As String = parts(1).Split(New Char() {","c})
                            ' Only the temperature field decides which mark the line uses, and the
                            ' hour field is rewritten with the same substitution.
                            Dim words_Point() As String = parts(1).Split(New Char() {"."c})

                            'actualisation du séparateur décimal de la chaine de charactère de la langue
                            If ((words.Length > 1) And (separator_Decimal <> ",")) Then
                                parts(0) = parts(0).Replace(",", separator_Decimal)
                                parts(1) = parts(1).Replace(",", separator_Decimal)
                            ElseIf ((words_Point.Length > 1) And (separator_Decimal <> ".")) Then
                                ' For example, under a culture using a comma, the line
                                ' "12<tab>-3.5" becomes "12" and "-3,5".
                                parts(0) = parts(0).Replace(".", separator_Decimal)
                                parts(1) = parts(1).Replace(".", separator_Decimal)
                            End If

                            'vérification si les chaines de charactère sont des nombles une fois remplacés par le séparateur décimal adéquate
                            If (IsNumeric(parts(0)) And IsNumeric(parts(1))) Then
                                ' Lines still not numeric after the rewrite are dropped without
                                ' any message.
                                dgv.Rows.Add(parts)
                            End If
                        End If
                    End If
                Loop While Not (line Is Nothing)
                fileReader.Close()
            Catch ex As Exception
                Console.WriteLine("Le fichier ne peut pas être lu ou n'est pas valide:")
                Console.WriteLine(ex.Message)
            End Try

            'Initialisation du tableau de donnée
            TableauValeur = New DataTable("DonneeCalcul")
            ' Each load replaces TableauValeur with a new table, so rows from an earlier file are
            ' not kept.
            TableauValeur.Clear()
            Dim column As DataColumn

            column = New DataColumn()
            column.DataType = Type.GetType("System.Int32")
            column.ColumnName = "jour"
            column.ReadOnly = False
            ' jour is unique, so each day number can occur on only one row.
            column.Unique = True
            TableauValeur.Columns.Add(column)

            column = New DataColumn()
            column.DataType = Type.GetType("System.Double")
            column.ColumnName = "heure"
            column.ReadOnly = False
            column.Unique = False
            TableauValeur.Columns.Add(column)

            column = New DataColumn()
            column.DataType = Type.GetType("System.Double")
            column.ColumnName = "Tair"
            column.ReadOnly = False
            column.Unique = False
            TableauValeur.Columns.Add(column)

            column = New DataColumn()
            column.DataType = Type.GetType("System.Double")
            column.ColumnName = "Tp"
            column.ReadOnly = False
            column.Unique = False
            TableauValeur.Columns.Add(column)


            TableauValeur.Rows.Clear()

            'Valeur initiale en février = Mois de janvier jusqu'à 24h
            TableauValeur.Rows.Add()

            ' This seed row is overwritten by the first file line when the loop runs with i = 1;
            ' the chart keeps its own starting point at (0, 0).
            TableauValeur.Rows(0).Item("jour") = 0
            TableauValeur.Rows(0).Item("heure") = 24
            TableauValeur.Rows(0).Item("Tair") = 0
            TableauValeur.Rows(0).Item("Tp") = 0


            'remplissage du tableau de valeur et du tableau graphique
            Me.ChartGraphique.Series.Item(0).Points.Clear()
            Me.ChartGraphique.Series.Item(0).Points.AddXY(TableauValeur.Rows(0).Item("jour"), TableauValeur.Rows(0).Item("Tp"))

            If dgv.RowCount > 0 Then

                Try
                    ' RowCount includes the grid's trailing new row, so the loop below reads rows
                    ' 0 to RowCount-2, that is every line kept from the file.
                    NombreligneDonnee = dgv.RowCount

                    'remplissage du tableau lié au datagridview d'affichage et le diagramme graphique
                    VerificateurChangementCase = 1
                    ' Display row 0 is fixed at day 1, hour 24 and zero temperatures, so display
                    ' row i shows file line i-1 and table row i-1.
                    Me.DataGridViewMethode3.Rows.Clear()
                    Me.DataGridViewMethode3.Rows.Add()

                    Me.DataGridViewMethode3.Rows(0).Cells(0).Value = FormatNumber(1, 0, TriState.False, TriState.UseDefault, TriState.UseDefault)
                    Me.DataGridViewMethode3.Rows(0).Cells(1).Value = FormatNumber(24, 0, TriState.False, TriState.UseDefault, TriState.UseDefault)
                    Me.DataGridViewMethode3.Rows(0).Cells(2).Value = FormatNumber(0, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.DataGridViewMethode3.Rows(0).Cells(3).Value = FormatNumber(0, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    ' The coefficient is read once, so changing it does not affect rows already
                    ' filled until the file is loaded again.
                    Dim nValue As Double = Me.NumericUpDownCoefficientN.Value
                    For i As Integer = 1 To NombreligneDonnee - 1 Step 1

                        'remplissage du tableau lié au datagridview d'affichage

                        Me.DataGridViewMethode3.Rows.Add()

                        ' Display day numbers run one higher than jour in the table: the first
                        ' file line is shown as day 2 but stored with jour 1.
                        Me.DataGridViewMethode3.Rows(i).Cells(0).Value = FormatNumber(i + 1, 0, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        Me.TableauValeur.Rows(i - 1).Item("jour") = i

                        Me.DataGridViewMethode3.Rows(i).Cells(1).Value = FormatNumber(dgv.Rows(i - 1).Cells(0).Value, 0, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        ' The table takes its values back from the formatted display strings, so
                        ' it holds the hour with no decimals and temperatures rounded to 2 places.
                        Me.TableauValeur.Rows(i - 1).Item("heure") = Me.DataGridViewMethode3.Rows(i).Cells(1).Value

                        Me.DataGridViewMethode3.Rows(i).Cells(2).Value = FormatNumber(dgv.Rows(i - 1).Cells(1).Value, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        Me.TableauValeur.Rows(i - 1).Item("Tair") = Me.DataGridViewMethode3.Rows(i).Cells(2).Value

                        ' Tp is the air temperature times the coefficient; for example -4.5 with a
                        ' coefficient of 0.8 gives -3.60.
                        Me.DataGridViewMethode3.Rows(i).Cells(3).Value = FormatNumber(dgv.Rows(i - 1).Cells(1).Value * nValue, 2, TriState.False, TriState.UseDefault, TriState.UseDefault)
                        Me.TableauValeur.Rows(i - 1).Item("Tp") = Me.DataGridViewMethode3.Rows(i).Cells(3).Value

                        ' A blank row is appended for the next pass to fill, so the table ends
                        ' with one row whose fields are empty.
                        Me.TableauValeur.Rows.Add()

                        ' The point uses the row just filled, giving the chart (0, 0) followed by
                        ' (jour, Tp) for each file line.
                        Me.ChartGraphique.Series.Item(0).Points.AddXY(TableauValeur.Rows(i - 1).Item("jour"), TableauValeur.Rows(i - 1).Item("Tp"))

                    Next

                    'Calcul de la température max sur le diagramme graphique
                    Me.ChartGraphique.ChartAreas(0).AxisX.Minimum = 0


                    ' The sentinels are always replaced, because display row 0 holds 0, so maxT
                    ' ends up at least 0 and minT at most 0.
                    minT = 999
                    maxT = -999
                    For i As Double = 0 To NombreligneDonnee - 1 Step 1
                        If Not (Me.DataGridViewMethode3.Rows(i).Cells(3).Value = "") Then ' On prend en compte que les valeurs entières
                            If maxT < Me.DataGridViewMethode3.Rows(i).Cells(3).Value Then
                                maxT = Me.DataGridViewMethode3.Rows(i).Cells(3).Value
                            End If

                            If minT > Me.DataGridViewMethode3.Rows(i).Cells(3).Value Then
                                minT = Me.DataGridViewMethode3.Rows(i).Cells(3).Value
                            End If
                        End If
                    Next

                    ' Both bounds move out to the next multiple of 5 beyond the data: a max of
                    ' 12.3 gives 2.46, truncated to 2, then 15; a min of -7.2 gives -1.44,
                    ' truncated to -1, then -10. A max of exactly 10 still rises to 15, and a zero
                    ' range becomes -5 to 5.
                    maxT = maxT / 5
                    maxT = (Truncate(maxT) + 1) * 5
                    minT = minT / 5
                    minT = (Truncate(minT) - 1) * 5
                    Me.ChartGraphique.ChartAreas(0).AxisY.Minimum = FormatNumber(minT, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    Me.ChartGraphique.ChartAreas(0).AxisY.Maximum = FormatNumber(maxT, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    ' Cleared only after the whole grid is filled, so from here on edits by the
                    ' user trigger Actualisergraphique again.
                    VerificateurChangementCase = 0

                    Me.ChartGraphique.Visible = True
                    Me.LabelPenetrationGel.Visible = True
                    Me.LabelSoulevementGel.Visible = True

                    ' After a successful load the calculations run here and again at the end of
                    ' the procedure.
                    Call ActualiserlesCalculs()

                Catch ex As Exception
                    Console.WriteLine("Le fichier ne peut pas être lu ou n'est pas valide:")
                    Console.WriteLine("Selectionner un nouveau fichier ou verifier que celui-ci possède le format désiré")
                End Try

            Else

                Console.WriteLine("Le fichier ne peut pas être lu ou n'est pas valide:")
                Console.WriteLine("Selectionner un nouveau fichier ou verifier que celui-ci possède le format désiré")

            End If

        End If

        Call ActualiserlesCalculs()

    End Sub

    Private Sub DataGridViewMethode3_CellValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewMethode3.CellValueChanged

        ' The position comes from the grid's current cell, not the event arguments, so changes
        ' made from code follow whichever cell has focus.
        Dim ColIndex As Integer = Me.DataGridViewMethode3.CurrentCellAddress.X
        Dim RowIndex As Integer = Me.DataGridViewMethode3.CurrentCellAddress.Y


        ' The redraw is skipped during a bulk fill, when there is no current cell, and when the
        ' current cell is the fixed first cell of row 0.
        If Not ((VerificateurChangementCase = 1) OrElse ((ColIndex = -1) And (RowIndex = -1)) OrElse ((ColIndex = 0) And (RowIndex = 0))) Then

            Call Actualisergraphique()

        End If


    End Sub

    ''' <summary>
    ''' Checks every active layer's geotechnical inputs for an orange background and its computed
    ''' values for a red one, sets VerificationErreur to 1 and shows a warning in the chosen
    ''' language if any is flagged.
    ''' </summary>
    Private Sub VerifierParamètreStructure()
        ' i counts only the layers whose NuevaCapa flag is 1 and picks the control suffix: with
        ' flags 1, 0, 1 for three layers, layers 1 and 3 are checked against controls 1 and 2.
        Dim i As Integer = 1
        For i1 As Integer = 1 To CalculSetup.StructureGel.NCouche Step 1
            If ModuleZalreno.NuevaCapa(i1) = 1 Then

                ' Both group boxes are looked up by name as direct children of the form, and the
                ' inner controls by name plus the counter; a name that is not found yields Nothing
                ' and reading BackColor then throws.
                Dim controlsgroupbox As GroupBox = Me.Controls("GroupBoxParametreGeotechnique")
                If CType(controlsgroupbox.Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow).BackColor = Color.Orange Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If
                If CType(controlsgroupbox.Controls("NumericUpDownVolumiqueS" & i), NumericUpDownNoArrow).BackColor = Color.Orange Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If
                If CType(controlsgroupbox.Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow).BackColor = Color.Orange Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If

                Dim controlsgroupbox2 As GroupBox = Me.Controls("GroupBoxParametreCalculé")
                ' The computed values in the second group box are flagged by red rather than
                ' orange.
                If CType(controlsgroupbox2.Controls("NumericUpDownSr" & i), NumericUpDownNoArrow).BackColor = Color.Red Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If

                If CType(controlsgroupbox2.Controls("NumericUpDownKu" & i), NumericUpDownNoArrow).BackColor = Color.Red Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If
                If CType(controlsgroupbox2.Controls("NumericUpDownKf" & i), NumericUpDownNoArrow).BackColor = Color.Red Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en orange avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the orange boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If

                i = i + 1

            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks the climate input of whichever method tab is selected, sets VerificationErreur to 1
    ''' on a problem and shows why; the first method has no check.
    ''' </summary>
    Private Sub VerifierParamètreClimatique()

        Dim i As Integer
        Dim tp As TabPage = TabMethodeCalculGel.SelectedTab
        Dim gpb As GroupBox = Me.Controls("GroupBoxDonneeBase")

        If tp.Name = "TabMethode1" Then
        ElseIf tp.Name = "TabMethode2" Then
            Dim controlstp As TabPage = TabMethodeCalculGel.Controls("TabMethode2")

            ' The red text comes from the TextChanged handlers, which use red only for non-empty,
            ' non-numeric input.
            For i = 1 To 6 Step 1
                If CType(controlstp.Controls("TextBoxIGairMois" & i), TextBox).ForeColor = Color.Red Then
                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Corriger les cases en rouge avant de poursuivre les calculs"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Correct the red boxes before continuing the calculations"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                End If

            Next

            'Verification du ICair des mois:
            If VerificationErreur = 0 Then

                ' When no red box was found, every non-empty box holds a number, so the
                ' string-to-number additions below cannot fail.
                Dim SommeICair As Double = 0

                If Me.TextBoxIGairMois1.Text = "" Then
                    SommeICair = 0
                Else
                    SommeICair = SommeICair + Me.TextBoxIGairMois1.Text
                End If

                If Not Me.TextBoxIGairMois2.Text = "" Then
                    SommeICair = SommeICair + Me.TextBoxIGairMois2.Text
                End If

                If Not Me.TextBoxIGairMois3.Text = "" Then
                    SommeICair = SommeICair + Me.TextBoxIGairMois3.Text
                End If

                If Not Me.TextBoxIGairMois4.Text = "" Then
                    SommeICair = SommeICair + Me.TextBoxIGairMois4.Text
                End If

                If Not Me.TextBoxIGairMois5.Text = "" Then
                    SommeICair = SommeICair + Me.TextBoxIGairMois5.Text
                End If

                If Not Me.TextBoxIGairMois6.Text = "" Then
                    SommeICair = SommeICair + Me.TextBoxIGairMois6.Text
                End If


                ' The test is on the total, not on how many boxes are filled: boxes holding only
                ' zeros, or 100 and -100, also raise this warning.
                If SommeICair = 0 Then
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Entrer au minimum le climat pour un mois de l'hiver avant de continuer"
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Warning: Enter at least the climate for one winter month before continuing"
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True
                    VerificationErreur = 1
                End If

            End If

        End If

        If tp.Name = "TabMethode3" Then

            ' nombreligne counts the trailing new row, which is why both loops stop at nombreligne
            ' - 2.
            Dim nombreligne As Double = Me.DataGridViewMethode3.Rows.Count
            Dim Ligne_Maximum_Remplie_Pour_Methode3 As Integer = nombreligne
            'Attention, la dernière ligne du datagridview3 est vide, c'est pour cela que la ligne i va jusqu'à nombreligne-2 (car ligne 1 coorespond à index 0)
            For i = 0 To nombreligne - 2 Step 1

                'On cherche la première ligne pour laquelle l'intensité foire n'est pas défini
                If Me.DataGridViewMethode3.Rows(i).Cells(3).Value = "" Then
                    ' Records the first row with an empty Tp cell; setting i to the loop's last
                    ' value makes Next end the loop. If no row is empty, the value stays
                    ' nombreligne and the second loop does not run.
                    Ligne_Maximum_Remplie_Pour_Methode3 = i
                    i = nombreligne - 2
                End If
            Next

            For i = Ligne_Maximum_Remplie_Pour_Methode3 To nombreligne - 2 Step 1
                If Not (Me.DataGridViewMethode3.Rows(i).Cells(3).Value = "") Then

                    VerificationErreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Verifier votre donnée d'entrée à la ligne " & Ligne_Maximum_Remplie_Pour_Methode3 + 1
                    Else
                        Me.LabelWarningNumeriqueStructure.Text = "Attention: Check your input data on the line " & Ligne_Maximum_Remplie_Pour_Methode3 + 1
                    End If
                    Me.LabelWarningNumeriqueStructure.Visible = True

                End If

            Next
        End If

    End Sub

End Class
