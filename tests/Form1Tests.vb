Imports System.Windows.Forms
Imports WF_MaskedTextBox
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Clicks the button, checks that the label shows the mask now in use, then types the digits
    ''' through Text and returns the text with the mask's literals filled in.
    ''' </summary>
    Private Shared Function Digita(f As Form1, botao As Button, digitos As String) As String
        ' The form is shown first because PerformClick does nothing on a button that cannot be
        ' selected, and a hidden button cannot.
        f.Show()
        botao.PerformClick()
        Assert.Equal(f.mskTextBox.Mask, f.lblmascaraAtiva.Text)
        f.mskTextBox.Text = digitos
        Return f.mskTextBox.Text
    End Function

    <Fact>
    Public Sub Button1PoeAHora()
        Using f As New Form1()
            Assert.Equal("12:30", Digita(f, f.Button1, "1230"))
            Assert.Equal("00:00", f.lblmascaraAtiva.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button2PoeOCep()
        Using f As New Form1()
            Assert.Equal("12345-678", Digita(f, f.Button2, "12345678"))
            Assert.Equal("99999-999", f.lblmascaraAtiva.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button3PoeAMoedaLocal()
        Using f As New Form1()
            ' In a mask, "$", "," and "." are the culture's currency symbol and separators, so
            ' this expected text assumes a Brazilian culture.
            Assert.Equal("R$123.456,78", Digita(f, f.Button3, "12345678"))
            Assert.Equal("$999,999.00", f.lblmascaraAtiva.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Button4PoeAData()
        Using f As New Form1()
            Assert.Equal("25/12/2020", Digita(f, f.Button4, "25122020"))
            Assert.Equal("00/00/0000", f.lblmascaraAtiva.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroExigeDigitoENoveAceitaEspaco()
        Using f As New Form1()
            ' The mask digit 0 is required and rejects the letter, so one position stays empty.
            Digita(f, f.Button1, "12a0")
            Assert.False(f.mskTextBox.MaskCompleted)
            ' Mask digit 9 is optional and accepts a space, so "1234 567" keeps it.
            Assert.Equal("1234 -567", Digita(f, f.Button2, "1234 567"))
        End Using
    End Sub

    Private Shared Function Avisa(f As Form1, botoes As Button(), digitos As String) As Boolean
        Dim avisou = False
        ' Or keeps the flag true once any popup targets the masked box; popups on other controls
        ' are ignored.
        AddHandler f.ToolTip1.Popup, Sub(s, e) avisou = avisou Or e.AssociatedControl Is f.mskTextBox
        For Each botao In botoes
            Digita(f, botao, digitos)
        Next
        ' Focus leaves the masked box so anything Form1 runs on losing focus happens before the
        ' flag is read.
        f.Button1.Focus()
        Return avisou
    End Function

    <Fact>
    Public Sub Button5ValidaAData()
        Using f As New Form1()
            ' 31/02/2020 is not a real date, while 29/02/2024 falls in a leap year.
            Assert.True(Avisa(f, {f.Button5}, "31022020"))
        End Using
        Using f As New Form1()
            Assert.False(Avisa(f, {f.Button5}, "29022024"))
        End Using
        Using f As New Form1()
            ' Clicking Button4 after Button5 replaces the date-checking mode, so the same invalid
            ' date gives no warning.
            Assert.False(Avisa(f, {f.Button5, f.Button4}, "31022020"))
        End Using
    End Sub
End Class
