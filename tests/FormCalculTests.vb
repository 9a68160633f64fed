''' <summary>
''' Tests the calculator form without real input by driving its controls through reflection. Raise
''' calls a control's protected On... method so the form's handlers run. Type builds on Raise: it
''' sets a box's text and then fires KeyUp, the event these tests rely on to trigger recalculation.
''' Most tests show a fresh form, pick a mode radio button, type values and check the read-only
''' result box.
''' </summary>
Public Class FormCalculTests
    ' Calls a control's own protected On... method, so that the form's Handles clauses run.
    Private Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        ' GetMethod returns Nothing for an unknown name, so a misspelt name fails here with a
        ' NullReferenceException.
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' Assigning Text raises no key event, so KeyUp is fired by hand; the key code is
        ' arbitrary.
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.D0))
    End Sub

    <Fact>
    Public Sub StartCreatesFormCalculAsMainForm()
        Dim app As New Global.WindowsApplication1.My.MyApplication
        Dim base = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' The MethodInfo comes from the base class, but Invoke dispatches virtually to the
        ' override in My.MyApplication that builds the startup form.
        base.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' MainForm is protected, so it is read through reflection; IsType both checks and casts
        ' it.
        Dim form As FormCalcul = Assert.IsType(Of FormCalcul)(base.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
        Assert.Equal(" Calculs Projectile", form.Text)
        Assert.NotNull(form.Icon)
        Assert.True(form.RadioButtonP.Checked)
        Assert.True(form.TextBoxPuissance.ReadOnly)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EnergyFromMassAndSpeed()
        Using form As New FormCalcul
            form.Show()
            Type(form.TextBoxMasse, "1")
            Type(form.TextBoxVitesse, "200")
            Assert.Equal("20", form.TextBoxPuissance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpeedFromEnergyAndMassDropsDecimals()
        Using form As New FormCalcul
            form.Show()
            form.RadioButtonV.Checked = True
            Type(form.TextBoxMasse, "1")
            Type(form.TextBoxPuissance, "8")
            Assert.Equal("126", form.TextBoxVitesse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MassFromEnergyAndSpeedToTwoDecimals()
        Using form As New FormCalcul
            form.Show()
            form.RadioButtonM.Checked = True
            Type(form.TextBoxPuissance, "20")
            Type(form.TextBoxVitesse, "300")
            ' CStr formats with the current culture, so the expected text uses the same decimal
            ' separator as the form.
            Assert.Equal(CStr(0.44), form.TextBoxMasse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckedModeBoxIsTheReadOnlyResult()
        Using form As New FormCalcul
            form.RadioButtonV.Checked = True
            Assert.True(form.TextBoxVitesse.ReadOnly)
            Assert.Equal(Color.Black, form.TextBoxVitesse.BackColor)
            Assert.Equal(Color.LightGreen, form.TextBoxVitesse.ForeColor)
            Assert.Equal("=", form.RadioButtonV.Text)
            Assert.False(form.TextBoxPuissance.ReadOnly)
            Assert.Equal(Color.White, form.TextBoxPuissance.BackColor)
            Assert.Equal(Color.Black, form.TextBoxPuissance.ForeColor)
            Assert.Equal(" ", form.RadioButtonP.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypedSeparatorBecomesTheCulturesOne()
        Dim culture = Thread.CurrentThread.CurrentCulture, uiCulture = Thread.CurrentThread.CurrentUICulture
        Try
            ' Each tuple pairs a culture, a typed key and the key that should remain; the last
            ' case shows digits pass unchanged.
            For Each typedCase In {(Culture:="fr-FR", Typed:="."c, Expected:=","c), (Culture:="en-US", Typed:=","c, Expected:="."c), (Culture:="fr-FR", Typed:="5"c, Expected:="5"c)}
                Thread.CurrentThread.CurrentCulture = New CultureInfo(typedCase.Culture)
                Thread.CurrentThread.CurrentUICulture = Thread.CurrentThread.CurrentCulture
                Using form As New FormCalcul
                    form.Show()
                    Dim e As New KeyPressEventArgs(typedCase.Typed)
                    ' KeyChar is settable, so the handler's replacement is read back from the same
                    ' event object.
                    Raise(form.TextBoxMasse, "OnKeyPress", e)
                    Assert.Equal(typedCase.Expected, e.KeyChar)
                End Using
            Next
        Finally
            ' Restoring in Finally keeps a failed assertion from leaking fr-FR or en-US into later
            ' tests on this thread.
            Thread.CurrentThread.CurrentCulture = culture
            Thread.CurrentThread.CurrentUICulture = uiCulture
        End Try
    End Sub

    <Fact>
    Public Sub IncompleteInputKeepsTheResult()
        Using form As New FormCalcul
            form.Show()
            Type(form.TextBoxMasse, "1")
            Type(form.TextBoxVitesse, "200")
            ' Clearing one input keeps the earlier energy result of 20 instead of blanking it.
            Type(form.TextBoxMasse, "")
            Assert.Equal("20", form.TextBoxPuissance.Text)
            form.RadioButtonV.Checked = True
            Type(form.TextBoxMasse, "abc")
            ' 200 is the value typed before switching to V mode; an unparsable mass must not
            ' overwrite it.
            Assert.Equal("200", form.TextBoxVitesse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpButtonShowsFormAboutWithItsPictures()
        Using form As New FormCalcul
            form.Show()
            Raise(form, "OnHelpButtonClicked", New CancelEventArgs)
            Dim about As FormAbout = Application.OpenForms.OfType(Of FormAbout).Single
            Assert.True(about.Visible)
            For Each picture In {about.PictureBoxBanniere, about.PictureBoxPlomb, about.PictureBoxMail, about.PictureBoxDon}
                Assert.NotNull(picture.Image)
            Next
            Assert.StartsWith("Calculs Projectile version ", about.LabelVersion.Text)
            ' Closed explicitly so the about window does not stay in Application.OpenForms for
            ' later tests.
            about.Close()
        End Using
    End Sub
End Class
