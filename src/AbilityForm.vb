Public Class AbilityForm

    Dim pathFile As String = "path.dat" 'constant file containing default campaign path
    Dim defaultPath As String = ""      'string containing default campaign path
    Dim campaign As String             'string containing current campaign path

    'Sub that sets form values to their default values... with the option of disabling those fields.
    Private Sub enableForm(ByVal inVal As Boolean)
        'This sub should be called when the form is completely updated and ready to make changes.
        AbilityName.Enabled = inVal
        AbilityName.Text = ""
        AbilityDesc.Enabled = inVal
        AbilityDesc.Text = ""
        RangeMin.Enabled = inVal
        RangeMin.Value = 1
        RangeMax.Enabled = inVal
        RangeMax.Value = 1
        AOEBox.Enabled = inVal
        AOEBox.SelectedIndex = 0
        ManaRage.Enabled = inVal
        ManaRage.Value = 0
        ManaSpirit.Enabled = inVal
        ManaSpirit.Value = 0
        ManaFocus.Enabled = inVal
        ManaFocus.Value = 0
        ManaAny.Enabled = inVal
        ManaAny.Value = 0
        DamageMult.Enabled = inVal
        DamageMult.Value = 1
        AccuracyMult.Enabled = inVal
        AccuracyMult.Value = 1
        Stun.Enabled = inVal
        Stun.Value = 0
        SpecialEffects.Enabled = inVal
        SpecialEffects.SelectedIndex = 0
        RadioSTR.Enabled = inVal
        RadioMAG.Enabled = inVal
        RadioVIT.Enabled = inVal
        RadioWIL.Enabled = inVal
        RadioLowest.Enabled = inVal
        RadioSTR.Checked = True
        RadioVIT.Checked = True
    End Sub

    'Load sub - actions to be carried out when program starts.
    Private Sub AbilityForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Open a text file reader to the constant file containing the path of the default path
        Try
            Dim myReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(pathFile)
            defaultPath = myReader.ReadLine 'read the path
            myReader.Close()
        Catch ex As Exception
            'Well if this happens, nobody has set a 'Default' path, which is the case more often than not...
            defaultPath = ""
        End Try

        'now let's try and set a default path in the browse folder dialog
        Try
            BrowseFolder.SelectedPath = defaultPath
        Catch ex As Exception
            BrowseFolder.SelectedPath = ""
        End Try

        'Time to get a path from the user.
        Dim res As DialogResult = BrowseFolder.ShowDialog()
        ' Cancelling closes the form, since there is no campaign to show.
        If res = Windows.Forms.DialogResult.Cancel Then
            Me.Close()
        Else
            'the path should be valid by now, so lets fill that listbox!
            campaign = BrowseFolder.SelectedPath
            PopulateList()
        End If
    End Sub

    'add the title of a single ability file in the campaign's folder to the main list
    Private Sub addToSelector(ByVal fileName As String)
        'fileName should be passed in such a format: "ability#.dat"
        Dim fullPath As String = campaign + "\" + fileName
        Dim title As String
        Try
            Dim myReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fullPath)
            title = myReader.ReadLine
            myReader.Close()
        Catch ex As Exception
            ' One item is still added per file, so list positions stay equal to file numbers.
            FileSelector.Items.Add(fullPath) 'just put the full ability# if nothing could be read from the file.
            Exit Sub
        End Try

        ' ReadLine returns Nothing on an empty file.
        If title = Nothing Or title = "" Then
            FileSelector.Items.Add("<Unnammed Ability>")
        Else
            FileSelector.Items.Add(title) 'put the actual ability name here. To be retrieved later.
        End If
    End Sub

    'When the user clicks a new item in the filemenu, load its settings
    Private Sub FileSelector_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSelector.SelectedIndexChanged
        ' List position doubles as the file number, so item N always loads abilityN.dat.
        If FileSelector.SelectedIndex < FileSelector.Items.Count And FileSelector.SelectedIndex <> -1 Then
            Dim myList As New List(Of String)
            Dim fileName As String
            Try
                fileName = campaign + "\ability" + FileSelector.SelectedIndex.ToString + ".dat"
                Dim myReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(fileName)
                Do
                    ' If reading fails, myList stays short and the next block throws, which leads
                    ' to the reformat prompt.
                    myList.Add(myReader.ReadLine) 'read the lines of the files into the list
                Loop Until myReader.EndOfStream
                myReader.Close()
            Catch ex As Exception
                enableForm(False)
                MsgBox("Failed to load file!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End Try
            Try
                ' Resets every field before filling it, so a value that fails to load shows its
                ' default rather than the previous ability's.
                enableForm(True)
                AbilityName.Text = myList(0)
                AbilityDesc.Text = myList(1)
                ' RangeMin is set before RangeMax and each handler pushes the other. A file with
                ' min 5 and max 3 ends up as 3 to 3.
                RangeMin.Value = CInt(myList(2))
                RangeMax.Value = CInt(myList(3))
                AOEBox.SelectedIndex = CInt(myList(4))
                ' NumericUpDown throws when a value is outside its Minimum and Maximum. For
                ' example, a mana cost of 31 lands in the reformat prompt.
                DamageMult.Value = CDbl(myList(5))
                AccuracyMult.Value = CDbl(myList(6))
                Stun.Value = CDbl(myList(7))
                SpecialEffects.SelectedIndex = CInt(myList(8))
                ManaRage.Value = CInt(myList(9))
                ManaSpirit.Value = CInt(myList(10))
                ManaFocus.Value = CInt(myList(11))
                ManaAny.Value = CInt(myList(12))

                Dim temp As String = myList(13)
                ' The offense line stores "P" for STR and "M" for MAG. It must match what save
                ' writes.
                If temp = "P" Then
                    RadioSTR.Checked = True
                ElseIf temp = "M" Then
                    RadioMAG.Checked = True
                Else
                    Throw New ApplicationException("Exception Occured")
                End If

                ' The defense line stores "P" for VIT, "M" for WIL and "L" for Lowest.
                temp = myList(14)
                If temp = "P" Then
                    RadioVIT.Checked = True
                ElseIf temp = "M" Then
                    RadioWIL.Checked = True
                ElseIf temp = "L" Then
                    RadioLowest.Checked = True
                Else
                    Throw New ApplicationException("Exception Occured")
                End If

            Catch ex As Exception
                enableForm(False)
                MsgBox("Failed to process file!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                Dim res As MsgBoxResult = MsgBox("Would you like to reformat the file to valid default values?", MsgBoxStyle.YesNo)
                If res = MsgBoxResult.Yes Then
                    ' Writes the defaults that enableForm(False) just set over the file at the
                    ' selected index.
                    save(False)
                    enableForm(True)
                End If
            End Try
        End If
    End Sub

    'this sub saves the form to file
    Private Sub save(ByVal isNew As Boolean)
        'isNew should be set to true if the file is a new file added to the end of the program.
        Try
            Dim myText As String = ""
            Dim fileName As String
            If isNew Then
                ' A new file takes the next number after the listed ones. With 5 items listed, it
                ' writes ability5.dat.
                fileName = campaign + "\ability" + FileSelector.Items.Count.ToString + ".dat"
            Else
                ' With no item selected there is no file to overwrite, so it fails like any other save.
                If FileSelector.SelectedIndex = -1 Then Throw New ApplicationException("Exception Occured")
                fileName = campaign + "\ability" + FileSelector.SelectedIndex.ToString + ".dat"
            End If

            ' The line order is the file format read by FileSelector_SelectedIndexChanged. Both
            ' must change together: name, description, range min and max, area index, damage,
            ' accuracy, stun, special index, four mana costs, offense, defense.
            myText += AbilityName.Text + vbNewLine
            myText += AbilityDesc.Text + vbNewLine
            myText += RangeMin.Value.ToString + vbNewLine
            myText += RangeMax.Value.ToString + vbNewLine
            myText += AOEBox.SelectedIndex.ToString + vbNewLine
            myText += DamageMult.Value.ToString + vbNewLine
            myText += AccuracyMult.Value.ToString + vbNewLine
            myText += Stun.Value.ToString + vbNewLine
            myText += SpecialEffects.SelectedIndex.ToString + vbNewLine
            myText += ManaRage.Value.ToString + vbNewLine
            myText += ManaSpirit.Value.ToString + vbNewLine
            myText += ManaFocus.Value.ToString + vbNewLine
            myText += ManaAny.Value.ToString + vbNewLine

            If RadioSTR.Checked Then
                myText += "P" + vbNewLine
            Else
                myText += "M" + vbNewLine
            End If

            If RadioVIT.Checked Then
                myText += "P" + vbNewLine
            ElseIf RadioWIL.Checked Then
                myText += "M" + vbNewLine
            Else
                myText += "L" + vbNewLine
            End If

            ' False overwrites the whole file instead of appending.
            My.Computer.FileSystem.WriteAllText(fileName, myText, False)
            MsgBox("Data saved successfully.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            ' Rebuilds the list so a renamed or added ability shows. This also clears the
            ' selection and disables the form.
            PopulateList()
        Catch ex As Exception
            MsgBox("Failed to save data!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End Try
    End Sub

    'get all of the current files that are plausible campaign files (consistently numbered ability0 ability1 ability2 etc..)
    Private Sub PopulateList()
        FileSelector.Items.Clear()
        Dim finalList As List(Of String)
        Dim iterator As Integer
        Dim curDirectory As New System.IO.DirectoryInfo(campaign)
        Dim curFiles() As System.IO.FileInfo = curDirectory.GetFiles()
        Dim filenames As New List(Of String)
        Dim fileName As String
        Dim file As System.IO.FileInfo
        For Each file In curFiles
            filenames.Add(file.Name)
        Next

        finalList = New List(Of String)
        iterator = 0
        Do
            ' Numbering starts at 0 and stops at the first gap. With ability0, ability1 and
            ' ability3, only two are listed.
            fileName = "ability" + iterator.ToString + ".dat"
            If filenames.Contains(fileName) Then
                addToSelector(fileName)
                iterator += 1
            Else
                Exit Do
            End If
        Loop

        ' No ability0.dat means the folder is not treated as a campaign.
        If iterator <= 0 Then
            MsgBox("Failed to load campaign!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Me.Close()
            Exit Sub
        End If

        For Each item As String In finalList
            FileSelector.Items.Add(item)
        Next

        enableForm(False)
    End Sub

    'save button functionality
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        save(False)
    End Sub

    'adds a new file to the list
    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        ' Resets the fields to defaults so the new file starts from them.
        enableForm(False)
        save(True)
    End Sub

    'clears the form
    Private Sub DefaultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultsButton.Click
        ' Overwrites the selected file with default values.
        enableForm(False)
        save(False)
    End Sub

    'code to make sure Range Min < Range Max
    Private Sub RangeMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RangeMin.ValueChanged
        If RangeMin.Value > RangeMax.Value Then
            ' The handlers do not loop: once both values are equal, the other handler's condition
            ' is false.
            RangeMax.Value = RangeMin.Value
        End If
    End Sub

    'code to make sure Range Max > Range Min
    Private Sub RangeMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RangeMax.ValueChanged
        If RangeMax.Value < RangeMin.Value Then
            RangeMin.Value = RangeMax.Value
        End If
    End Sub
End Class
