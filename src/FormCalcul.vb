''' <summary>
''' Works out one of three linked values from the other two, using TextBoxPuissance = (TextBoxMasse
''' / 1000) / 2 × TextBoxVitesse². The radio button that is checked picks which box is the read-only
''' result. Each key released in any of the three boxes recomputes that result. Typed '.' or ','
''' keys are turned into the current culture's decimal separator so that CDbl can parse the text.
''' </summary>
Public Class FormCalcul
    Dim Separateur As String
    Private Sub FormCalcul_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captured once at load, so TestSeparateur relies on Load having run first.
        Separateur = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
    End Sub
    Private Sub Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPuissance.KeyPress, TextBoxMasse.KeyPress, TextBoxVitesse.KeyPress
        TestSeparateur(e.KeyChar)
    End Sub
    ''' <summary>
    ''' KeyChar is passed ByRef, so the changed value is written back into the key event. Only '.'
    ''' and ',' are touched, and only when they differ from the culture's separator.
    ''' </summary>
    Public Sub TestSeparateur(ByRef Sep As String)
        If Sep = "." Or Sep = "," Then
            If Sep <> Separateur Then
                Sep = Separateur
            End If
        End If
    End Sub
    Private Sub Text_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPuissance.KeyUp, TextBoxMasse.KeyUp, TextBoxVitesse.KeyUp
        ' Fires after the key has changed the text, so the calculation sees the new input.
        If RadioButtonV.Checked = True Then             'calculV
            calculV()
        End If
        If RadioButtonM.Checked = True Then             'calcul masse
            calculM()
        End If
        If RadioButtonP.Checked = True Then
            calculP()
        End If
    End Sub
    Private Sub calculV()
        ' A parse failure on empty or non-numeric text skips that statement, so the result box
        ' keeps its previous text.
        On Error Resume Next
        ' Example: Puissance 1, Masse 0.2 gives sqrt(1 / 0.0001) = 100.
        TextBoxVitesse.Text = System.Math.Sqrt(CDbl(TextBoxPuissance.Text) / ((CDbl(TextBoxMasse.Text) / 1000) / 2))
        ' Reads back the text just written and truncates it to a whole number.
        TextBoxVitesse.Text = Int(TextBoxVitesse.Text)
        'calcule Vitesse
    End Sub
    Private Sub calculM()
        On Error Resume Next
        ' Example: Puissance 1, Vitesse 100 gives 1 / 10000 × 2000 = 0.2, rounded to 2 decimals.
        TextBoxMasse.Text = System.Math.Round((CDbl(TextBoxPuissance.Text) / ((CDbl(TextBoxVitesse.Text)) * (CDbl(TextBoxVitesse.Text))) * 2 * 1000), 2)
        'calcule Masse
    End Sub
    Private Sub calculP()
        On Error Resume Next
        ' Rounded to a whole number, for example Masse 0.2 and Vitesse 100 give 1.
        TextBoxPuissance.Text = System.Math.Round((CDbl(TextBoxMasse.Text) / 1000) / 2 * ((CDbl(TextBoxVitesse.Text)) * (CDbl(TextBoxVitesse.Text))))
        'calcule Puissance
    End Sub
    Private Sub Radio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonM.CheckedChanged, RadioButtonV.CheckedChanged, RadioButtonP.CheckedChanged
        ' Runs for every button's check change and restyles all three boxes, so only the selected
        ' result box is read-only and marked "=".
        If RadioButtonV.Checked = True Then
            TextBoxVitesse.ReadOnly = True
            TextBoxVitesse.BackColor = Color.Black
            TextBoxVitesse.ForeColor = Color.LightGreen
            RadioButtonV.Text = ("=")
        Else : TextBoxVitesse.ReadOnly = False
            TextBoxVitesse.BackColor = Color.White
            RadioButtonV.Text = (" ")
            TextBoxVitesse.ForeColor = Color.Black
        End If
        If RadioButtonM.Checked = True Then
            TextBoxMasse.ReadOnly = True
            TextBoxMasse.BackColor = Color.Black
            TextBoxMasse.ForeColor = Color.LightGreen
            RadioButtonM.Text = ("=")
        Else : TextBoxMasse.ReadOnly = False
            TextBoxMasse.BackColor = Color.White
            RadioButtonM.Text = (" ")
            TextBoxMasse.ForeColor = Color.Black
        End If
        If RadioButtonP.Checked = True Then
            TextBoxPuissance.ReadOnly = True
            TextBoxPuissance.BackColor = Color.Black
            TextBoxPuissance.ForeColor = Color.LightGreen
            RadioButtonP.Text = ("=")
        Else : TextBoxPuissance.ReadOnly = False
            TextBoxPuissance.BackColor = Color.White
            RadioButtonP.Text = (" ")
            TextBoxPuissance.ForeColor = Color.Black
        End If
    End Sub
    Private Sub FormCalcul_HelpButtonClicked(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked
        FormAbout.Visible = True
        My.Computer.Keyboard.SendKeys("{ESC}")
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
