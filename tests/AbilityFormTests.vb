' Each test runs AbilityForm as the program starts it, on a campaign folder of its own that
' path.dat in the working folder names.
Public Class AbilityFormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own randomly named folder under the temp path, and Dispose
    ''' deletes it with everything in it.
    ''' </summary>
    Private ReadOnly campaign As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New AbilityForm
    ''' <summary>
    ''' These are the exact lines a new or reset ability file is expected to hold, and tests compare
    ''' whole files against them.
    ''' </summary>
    Private ReadOnly defaults As String() = {"", "", "1", "1", "0", "1", "1", "0", "0", "0", "0", "0", "0", "P", "P"}
    Private ReadOnly fireball As String() = {"Fireball", "A ball of fire", "2", "5", "5", "1.5", "0.9", "0.25", "1", "3", "4", "2", "6", "M", "L"}

    Public Sub New()
        Directory.CreateDirectory(campaign)
        File.WriteAllText("path.dat", campaign & vbNewLine)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(campaign, True)
    End Sub

    ''' <summary>
    ''' Number 3, for example, maps to ability3.dat in the campaign folder.
    ''' </summary>
    Private Sub Write(ByVal number As Integer, ByVal lines As String())
        File.WriteAllLines(Path.Combine(campaign, "ability" & number & ".dat"), lines)
    End Sub

    Private Function Read(ByVal number As Integer) As String()
        Return File.ReadAllLines(Path.Combine(campaign, "ability" & number & ".dat"))
    End Function

    Private Function Listed() As String()
        Return form.FileSelector.Items.Cast(Of String)().ToArray()
    End Function

    ' Opens the campaign with fireball as ability0 and a plain one as ability1.
    Private Sub OpenTwo()
        Write(0, fireball)
        Write(1, {"Slash", "A cut", "1", "1", "0", "1", "1", "0", "0", "0", "0", "0", "0", "P", "M"})
        ' Show goes through Answer because loading can open modal message boxes that would
        ' otherwise block the test.
        Answer(Sub() form.Show())
    End Sub

    <Fact>
    Public Sub OpenListsAbilitiesInNumberOrderUpToTheFirstGap()
        Write(0, fireball)
        ' An empty file still loads without a message and appears as the unnamed placeholder,
        ' while the missing ability2 stops the scan, so ability3 is never listed.
        Write(1, {})
        Write(3, fireball)
        Dim messages As List(Of String) = Answer(Sub() form.Show())
        Assert.Empty(messages)
        Assert.Equal({"Fireball", "<Unnammed Ability>"}, Listed())
    End Sub

    <Theory>
    <InlineData("OK", "Failed to load campaign!")>
    <InlineData("Cancel", Nothing)>
    Public Sub OpenClosesTheFormWithoutACampaign(ByVal choice As String, ByVal message As String)
        ' With no ability0 the open fails; OK records the failure text, Cancel records none, and
        ' either way the form ends up hidden.
        Write(1, fireball)
        Dim messages As List(Of String) = Answer(Sub() form.Show(), choice)
        Assert.Equal(message, messages.FirstOrDefault())
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub SelectingAnItemLoadsEveryFieldOfItsFile()
        OpenTwo()
        form.FileSelector.SelectedIndex = 0
        Assert.Equal("Fireball", form.AbilityName.Text)
        Assert.Equal("A ball of fire", form.AbilityDesc.Text)
        Assert.Equal({2D, 5D, 1.5D, 0.9D, 0.25D, 3D, 4D, 2D, 6D},
                     {form.RangeMin.Value, form.RangeMax.Value, form.DamageMult.Value, form.AccuracyMult.Value,
                      form.Stun.Value, form.ManaRage.Value, form.ManaSpirit.Value, form.ManaFocus.Value, form.ManaAny.Value})
        Assert.Equal({5, 1}, {form.AOEBox.SelectedIndex, form.SpecialEffects.SelectedIndex})
        Assert.True(form.RadioMAG.Checked And form.RadioLowest.Checked And form.AbilityName.Enabled)

        form.FileSelector.SelectedIndex = 1
        Assert.Equal("Slash", form.AbilityName.Text)
        Assert.True(form.RadioSTR.Checked And form.RadioWIL.Checked)
    End Sub

    ' A mana cost over 30 fails in the control, an offense line "X" in the form's own check.
    <Theory>
    <InlineData(9, "31", "Yes")>
    <InlineData(13, "X", "No")>
    Public Sub ABadFileOffersToReformatIt(ByVal line As Integer, ByVal value As String, ByVal choice As String)
        ' Clone keeps the shared fireball array intact; CType is needed because Clone returns
        ' Object.
        Dim bad As String() = CType(fireball.Clone(), String())
        bad(line) = value
        Write(0, bad)
        Answer(Sub() form.Show())
        ' Selecting the item triggers the load that fails; the choice then answers the reformat
        ' question, so Yes rewrites the file to defaults and No leaves the bad lines on disk.
        Dim messages As List(Of String) = Answer(Sub() form.FileSelector.SelectedIndex = 0, choice)
        Assert.Equal("Failed to process file!", messages(0))
        Assert.Equal(If(choice = "Yes", defaults, bad), Read(0))
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditedFieldsBackToTheSelectedFile()
        OpenTwo()
        form.FileSelector.SelectedIndex = 1
        form.AbilityName.Text = "Inferno"
        form.RangeMax.Value = 7
        form.DamageMult.Value = 2.5D
        form.ManaAny.Value = 4
        form.RadioMAG.Checked = True
        form.RadioLowest.Checked = True
        Dim messages As List(Of String) = Answer(Sub() form.SaveButton.PerformClick())
        Assert.Equal({"Data saved successfully."}, messages)
        Assert.Equal({"Inferno", "A cut", "1", "7", "0", "2.5", "1", "0", "0", "0", "0", "0", "4", "M", "L"}, Read(1))
        Assert.Equal({"Fireball", "Inferno"}, Listed())

        ' Reselecting reloads from disk, which shows that the edits were actually saved.
        form.FileSelector.SelectedIndex = 1
        Assert.Equal({7D, 2.5D, 4D}, {form.RangeMax.Value, form.DamageMult.Value, form.ManaAny.Value})
        Assert.True(form.RadioMAG.Checked And form.RadioLowest.Checked)
    End Sub

    <Fact>
    Public Sub NewWritesADefaultAbilityAsTheNextNumber()
        OpenTwo()
        form.FileSelector.SelectedIndex = 0
        ' Abilities 0 and 1 already exist, so the new file becomes ability2, and its empty name is
        ' listed as the placeholder.
        Answer(Sub() form.NewButton.PerformClick())
        Assert.Equal(defaults, Read(2))
        Assert.Equal({"Fireball", "Slash", "<Unnammed Ability>"}, Listed())
    End Sub

    <Fact>
    Public Sub DefaultsOverwritesTheSelectedFile()
        OpenTwo()
        form.FileSelector.SelectedIndex = 0
        Answer(Sub() form.DefaultsButton.PerformClick())
        Assert.Equal(defaults, Read(0))
        ' Only the selected file is reset; ability1 still starts with Slash.
        Assert.Equal("Slash", Read(1)(0))
    End Sub

    <Fact>
    Public Sub RangeMinAndMaxPushEachOther()
        OpenTwo()
        ' Raising the minimum above the maximum lifts the maximum to match, and lowering the
        ' maximum below the minimum pulls the minimum down with it.
        form.RangeMin.Value = 4
        Assert.Equal(4D, form.RangeMax.Value)
        form.RangeMax.Value = 2
        Assert.Equal(2D, form.RangeMin.Value)
    End Sub
End Class
