''' <summary>
''' Checks saving and reverting inputs and notes from the menu, the settings save on first start,
''' and the notes and opacity toggles.
''' </summary>
Public Class SettingsTests

    <Fact>
    Sub RevertInputsBringsBackTheSavedInputs()
        Dim W = NewWindow()
        W.Metric.Checked = True
        W.MatType.SelectedItem = "Titanium"
        W.Thickness.Text = "30"
        W.ONComboBox.SelectedIndex = 2
        Raise(W.Good)
        Dim Feed = W.CuttingFeedrate4.Text
        ' The save captures units, material, thickness, pair and quality together, and reverting
        ' must restore all of them and recompute the same feed.
        W.SaveInputsToolStripMenuItem.PerformClick()
        W.English.Checked = True
        W.MatType.SelectedItem = "Glass"
        W.Thickness.Text = "2"
        W.ONComboBox.SelectedIndex = 6
        Raise(W.Fair)
        W.RevertInputsToolStripMenuItem.PerformClick()
        Assert.True(W.Metric.Checked)
        Assert.Equal("Titanium", W.MatType.Text)
        Assert.Equal("30", W.Thickness.Text)
        ' In metric, index 2 reads 0.3302/0.762, the inch pair times 25.4: 0.013 × 25.4 = 0.3302.
        Assert.Equal("0.3302/0.762", W.ONComboBox.Text)
        Assert.True(W.Good.Checked)
        Assert.Equal(Feed, W.CuttingFeedrate4.Text)
    End Sub

    <Fact>
    Sub RevertNotesLeavesTheInputsAlone()
        Dim W = NewWindow()
        W.NotePad.Text = "kept"
        W.SaveNotesToolStripMenuItem.PerformClick()
        W.NotePad.Text = "changed"
        W.Thickness.Text = "3"
        W.RevertNotesToolStripMenuItem.PerformClick()
        Assert.Equal("kept", W.NotePad.Text)
        Assert.Equal("3", W.Thickness.Text)
    End Sub

    <Fact>
    Sub FirstStartSavesTheWindowsValues()
        ' This saved thickness is overwritten because NewWindow clears HeadRP, so the window saves
        ' its own values, thickness 1 included.
        MySettings.Default.Thickness = "9"
        MySettings.Default.Save()
        Dim W = NewWindow()
        Assert.Equal("1", MySettings.Default.Thickness)
        Assert.Equal(MyProject.Forms.Costs.HeadRP.Text, MySettings.Default.HeadRP)
        Assert.Equal("1", W.Thickness.Text)
    End Sub

    <Fact>
    Sub NotesWidenTheWindowAndOpacityToggles()
        Dim W = NewWindow()
        Dim Width = W.Width
        W.NotesToolStripMenuItem.PerformClick()
        Assert.True(W.NotePad.Visible)
        Assert.True(W.NotesToolStripMenuItem.Checked)
        Assert.True(W.Width > Width)
        W.NotesToolStripMenuItem.PerformClick()
        Assert.Equal(Width, W.Width)
        W.OpacityToolStripMenuItem.PerformClick()
        ' The opacity item toggles between 0.8 and fully opaque.
        Assert.Equal(0.8, W.Opacity, 2)
        W.OpacityToolStripMenuItem.PerformClick()
        Assert.Equal(1.0, W.Opacity, 2)
    End Sub

End Class
