''' <summary>
''' Loads a font file chosen from a combo box out of a fixed folder and shows the typed code in that
''' font on a label. Loading the form sets the folder before filling the list; choosing an item
''' fills the shared fuente field, which the generate button needs before it updates either label.
''' </summary>
Public Class Form1


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        directorioFuentes = "C:\Windows\Fonts"
        CargarListaFuentes()
    End Sub

    Public Function CargarListaFuentes()
        cbxCodigos.Items.Add("code128_0.ttf")
        cbxCodigos.Items.Add("fre3of9x.ttf")
    End Function

    Public Function CargarFuente(ByVal _fuente As String)
        Dim fuenteColeccion As New System.Drawing.Text.PrivateFontCollection
        ' A missing or unreadable file throws here; the selection handler catches it and shows the
        ' message.
        fuenteColeccion.AddFontFile(directorioFuentes + "\" + _fuente)
        Dim myFamily As System.Drawing.FontFamily = fuenteColeccion.Families(0)
        fuente = New System.Drawing.Font(myFamily, 30)
        Return True
    End Function

    Public Function FormatoCodigoBarras(ByVal code As String) As String
        ' The "{0}" format returns the code unchanged, so both labels show the raw text.
        Return String.Format("{0}", code)
    End Function

    Private Sub btnGenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerar.Click
        Try
            If txtcodigo.Text = String.Empty Then
                lblcodigo.Text = "Tienes que introducir un Código"
            Else
                ' Before any font is chosen, fuente is Nothing and the click changes nothing.
                If Not fuente Is Nothing Then
                    lblcodigo.Font = fuente
                    lblcodigo.Text = FormatoCodigoBarras(txtcodigo.Text)
                    lblCode.Text = FormatoCodigoBarras(txtcodigo.Text)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cbxCodigos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCodigos.SelectedIndexChanged
        Try
            CargarFuente(cbxCodigos.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private fuente As Font
    Private directorioFuentes As String

End Class
