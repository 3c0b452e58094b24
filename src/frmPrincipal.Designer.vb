<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Dim rejilla = Sub(padre As Control, controles As Control(), x%, y%, columnas%, ancho%, alto%)
                          For i = 0 To controles.Length - 1
                              controles(i).SetBounds(x + (i Mod columnas) * (ancho + 6), y + (i \ columnas) * (alto + 6), ancho, alto)
                          Next
                          padre.Controls.AddRange(controles)
                      End Sub
        tmrIdiomas = New System.Windows.Forms.Timer
        PanelFondo = New Panel With {.Dock = DockStyle.Fill}
        SeparacionSuperior = New Panel With {.BackColor = Color.Gray, .Bounds = New Rectangle(0, 60, 1000, 3)}
        SeparacionInferior = New Panel With {.BackColor = Color.Gray, .Bounds = New Rectangle(0, 552, 1000, 3)}
        Panel_Tactil_pais = New PanelTactil2017.PanelTactil With {.BorderStyle = BorderStyle.FixedSingle, .Bounds = New Rectangle(8, 70, 290, 474)}
        frConcepto = New Panel With {.BorderStyle = BorderStyle.FixedSingle, .Bounds = New Rectangle(620, 70, 372, 134)}
        PanelTeclado = New Panel With {.Bounds = New Rectangle(620, 214, 372, 276)}
        pic_icono = New PictureBox
        Label1 = New Label
        Label2 = New Label
        lb_nombrepais = New Label With {.Text = "País"}
        Bandera = New PictureBox
        Lb_moneda = New Label With {.Text = "Moneda"}
        cb_moneda = New ComboBox
        Lb_simbolo = New Label With {.Text = "Símbolo"}
        txt_simbolo = New TextBox
        lb_decimales = New Label With {.Text = "Decimales"}
        txt_decimales = New TextBox
        lb_impu = New Label With {.Text = "Impuesto"}
        txt_impuesto = New TextBox
        lb_ident = New Label With {.Text = "Identificación fiscal"}
        Txt_identificacionfiscal = New TextBox
        lb_formatohora = New Label With {.Text = "Formato hora"}
        Panel1 = New Panel
        rd_12 = New RadioButton With {.Text = "12 h"}
        rd_24 = New RadioButton With {.Text = "24 h"}
        Label8 = New Label
        Label9 = New Label
        Label7 = New Label With {.Text = "Dólar"}
        txtCotDolar = New TextBox
        Label5 = New Label With {.Text = "Euro"}
        txtCotEuro = New TextBox
        Label12 = New Label With {.Text = "Bitcoin"}
        txtCotBitcoin = New TextBox
        Label10 = New Label
        txtNomMoneda = New TextBox
        Label13 = New Label With {.Text = "Símbolo"}
        txtSimboloOtro = New TextBox
        Label11 = New Label
        txtCotOtro = New TextBox
        Label4 = New Label
        Panel_activacionfactura = New Panel
        Button1 = New Button
        chkActivarLineaPropina = New CheckBox With {.Text = "Activar línea propina"}
        chkConceptoPropina = New CheckBox With {.Text = "Concepto propina"}
        Label3 = New Label With {.Text = "Concepto"}
        txtConcepto = New TextBox
        Label6 = New Label With {.Text = "% Recargo"}
        txtPorcentajeRecargo = New TextBox
        cmdGuardarConcepto = New Button With {.Text = "Guardar concepto"}
        Label14 = New Label
        Label15 = New Label
        Panel2 = New Panel
        Panel3 = New Panel
        Panel4 = New Panel
        cmdParametrosRepDom = New Button With {.Text = "Parámetros Rep. Dom."}
        bt_aceptar = New Button With {.Text = "Aceptar"}
        bt_salir = New Button With {.Text = "Salir"}
        bt_0 = New Button
        bt_1 = New Button
        bt_2 = New Button
        bt_3 = New Button
        bt_4 = New Button
        bt_5 = New Button
        bt_6 = New Button
        bt_7 = New Button
        bt_8 = New Button
        bt_9 = New Button
        bt_ce = New Button With {.Text = "CE"}
        Button2 = New Button
        Button5 = New Button
        Button9 = New Button
        Button10 = New Button
        Button11 = New Button
        Button13 = New Button
        Button14 = New Button
        Button15 = New Button
        Button16 = New Button
        Button17 = New Button
        Button21 = New Button
        Button22 = New Button
        Button24 = New Button
        Button25 = New Button
        Button26 = New Button
        Button27 = New Button
        Button28 = New Button
        Button32 = New Button
        Button33 = New Button
        Button34 = New Button
        Dim digitos As Button() = {bt_0, bt_1, bt_2, bt_3, bt_4, bt_5, bt_6, bt_7, bt_8, bt_9}
        For i = 0 To 9
            digitos(i).Text = i.ToString
        Next
        rejilla(PanelFondo, {pic_icono, Label1, Label2, lb_nombrepais, Bandera}, 8, 6, 5, 190, 48)
        rejilla(PanelFondo, {Lb_moneda, cb_moneda, Lb_simbolo, txt_simbolo, lb_decimales, txt_decimales, lb_impu, txt_impuesto, lb_ident, Txt_identificacionfiscal, lb_formatohora, Panel1, Label8, Label9, Label7, txtCotDolar, Label5, txtCotEuro, Label12, txtCotBitcoin, Label10, txtNomMoneda, Label13, txtSimboloOtro, Label11, txtCotOtro, Label4, Panel_activacionfactura}, 306, 70, 2, 150, 26)
        rejilla(Panel1, {rd_12, rd_24}, 0, 0, 2, 70, 26)
        rejilla(Panel_activacionfactura, {Button1}, 0, 0, 1, 150, 26)
        rejilla(frConcepto, {chkActivarLineaPropina, chkConceptoPropina, Label3, txtConcepto, Label6, txtPorcentajeRecargo, cmdGuardarConcepto}, 4, 4, 2, 175, 26)
        rejilla(PanelTeclado, {bt_7, bt_8, bt_9, Button24, Button25, Button26, bt_4, bt_5, bt_6, Button27, Button28, Button32, bt_1, bt_2, bt_3, Button33, Button11, Button13, bt_0, bt_ce, Button10, Button14, Button9, Button15, Button16, Button17, Button5, Button2, Button21, Button22, Button34}, 0, 0, 6, 56, 40)
        rejilla(PanelFondo, {Label14, Label15, Panel2, Panel3, Panel4, cmdParametrosRepDom, bt_aceptar, bt_salir}, 8, 562, 8, 118, 48)
        PanelFondo.Controls.AddRange({SeparacionSuperior, SeparacionInferior, Panel_Tactil_pais, frConcepto, PanelTeclado})
        Controls.Add(PanelFondo)
        ClientSize = New Size(1000, 616)
        Text = "Configuración regional"
    End Sub

    Friend WithEvents PanelFondo As System.Windows.Forms.Panel
    Friend WithEvents SeparacionInferior As System.Windows.Forms.Panel
    Friend WithEvents SeparacionSuperior As System.Windows.Forms.Panel
    Friend WithEvents tmrIdiomas As System.Windows.Forms.Timer
    Friend WithEvents Bandera As System.Windows.Forms.PictureBox
    Friend WithEvents bt_salir As System.Windows.Forms.Button
    Friend WithEvents bt_aceptar As System.Windows.Forms.Button
    Friend WithEvents pic_icono As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Tactil_pais As PanelTactil2017.PanelTactil
    Friend WithEvents lb_nombrepais As System.Windows.Forms.Label
    Friend WithEvents cb_moneda As System.Windows.Forms.ComboBox
    Friend WithEvents lb_ident As System.Windows.Forms.Label
    Friend WithEvents lb_impu As System.Windows.Forms.Label
    Friend WithEvents lb_decimales As System.Windows.Forms.Label
    Friend WithEvents lb_formatohora As System.Windows.Forms.Label
    Friend WithEvents Lb_simbolo As System.Windows.Forms.Label
    Friend WithEvents Lb_moneda As System.Windows.Forms.Label
    Friend WithEvents rd_24 As System.Windows.Forms.RadioButton
    Friend WithEvents rd_12 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_identificacionfiscal As System.Windows.Forms.TextBox
    Friend WithEvents txt_impuesto As System.Windows.Forms.TextBox
    Friend WithEvents txt_decimales As System.Windows.Forms.TextBox
    Friend WithEvents txt_simbolo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel_activacionfactura As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCotDolar As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCotEuro As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtCotOtro As System.Windows.Forms.TextBox
    Friend WithEvents txtNomMoneda As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSimboloOtro As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCotBitcoin As System.Windows.Forms.TextBox
    Friend WithEvents cmdParametrosRepDom As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cmdGuardarConcepto As System.Windows.Forms.Button
    Friend WithEvents Label14 As Label
End Class
