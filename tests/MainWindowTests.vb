Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensWithTheDesignersControls()
        ' OnCreateMainForm is protected, so it is invoked by reflection to build the form as
        ' start-up would, with no message loop running. MainForm is likewise read through the
        ' protected base property.
        Dim app As New Soyuz.My.MyApplication()
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Soyuz.frmLight = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app, Nothing), Soyuz.frmLight)
        form.Show()
        ' Handles the messages queued by Show, in place of the loop that Application.Run would
        ' provide.
        Application.DoEvents()
        Try
            Assert.Equal("SOUZ", form.Text)
            Assert.Equal(3, form.MenuStripMain.Items.Count)
            Assert.Equal(3, form.tabRejim.TabPages.Count)
            Assert.Equal(8, form.grbOutput.Controls.OfType(Of Led)().Count())
            Assert.Equal(8, form.grbBrightZMU.Controls.OfType(Of KA.Audio.VuMeter)().Count())
            Assert.Equal(100, form.gaugMaster.ScaleMax)
            Assert.Equal(50.0, form.gaugMaster.Value)
            Assert.Equal(25, form.sld300Hz.Value)
            Assert.Equal(Slider.myAutoMoving.Slow, form.sld300Hz.AutoMoving)
            Assert.True(form.chbPik.Checked)
            Assert.False(form.chbChannelAuto.Checked)
            Assert.Equal(Color.DimGray, form.RunString1.BackColor)
            ' Visible is true only when every parent is shown as well, so the third page must
            ' really be displayed after the messages are pumped.
            form.tabRejim.SelectedIndex = 2
            Application.DoEvents()
            Assert.True(form.cbEffect1.Visible)
        Finally
            ' Runs even when an assert throws, so the shown form is closed and disposed.
            form.Close()
        End Try
    End Sub
End Class
