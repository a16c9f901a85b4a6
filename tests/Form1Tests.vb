''' <summary>
''' Drives Form1 through its public controls, as a user would. Each test creates and shows the form
''' so its load logic fills cbxCodigos. It then sets the selection or text, clicks btnGenerar, and
''' checks the label text and font. The Using block disposes each form afterwards.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LoadFillsTheListWithBothBarcodeFonts()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            Assert.Equal(New Object() {"code128_0.ttf", "fre3of9x.ttf"}, form.cbxCodigos.Items.Cast(Of Object)().ToArray())
        End Using
    End Sub

    <Theory>
    <InlineData(0, "Libre Barcode 128")>
    <InlineData(1, "Libre Barcode 39")>
    Public Sub ChosenFontShowsTheCodeInBothLabels(ByVal index As Integer, ByVal family As String)
        Using form As New WindowsApplication1.Form1()
            form.Show()
            ' The order checked in the first test maps index 0 to code128_0.ttf (family "Libre
            ' Barcode 128") and index 1 to fre3of9x.ttf (family "Libre Barcode 39").
            form.cbxCodigos.SelectedIndex = index
            form.txtcodigo.Text = "ABC-123"
            form.btnGenerar.PerformClick()
            Assert.Equal("ABC-123", form.lblcodigo.Text)
            Assert.Equal("ABC-123", form.lblCode.Text)
            Assert.Equal(family, form.lblcodigo.Font.Name)
            Assert.Equal(30.0F, form.lblcodigo.Font.SizeInPoints)
        End Using
    End Sub

    <Fact>
    Public Sub ButtonWithoutCodeOrFontChangesNoBarcode()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            form.txtcodigo.Text = "ABC-123"
            ' No font is selected here, so the click must leave both labels at their designer text
            ' even though a code is present.
            form.btnGenerar.PerformClick()
            Assert.Equal("Label1", form.lblcodigo.Text)
            Assert.Equal("Label1", form.lblCode.Text)
            form.txtcodigo.Text = ""
            ' An empty code is checked separately, and the prompt goes only to lblcodigo.
            form.btnGenerar.PerformClick()
            Assert.Equal("Tienes que introducir un Código", form.lblcodigo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MissingFontFileThrows()
        Using form As New WindowsApplication1.Form1()
            form.Show()
            ' Any exception type passes, so only the failure on a file that does not exist is
            ' pinned down.
            Assert.ThrowsAny(Of Exception)(Sub() form.CargarFuente("missing.ttf"))
        End Using
    End Sub

End Class
