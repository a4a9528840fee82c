' Declares the controls of a management form, grouped by field type into product listing and
' registration, client listing and sales report sections. Each control field is WithEvents, so
' handler methods can attach with Handles clauses. The designer attribute and Partial declaration
' let designer-generated setup and hand-written logic share this one class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Gerencia
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents re-attaches any Handles-based handlers automatically whenever one of these fields
    ''' is assigned a new control instance.
    ''' </summary>
    Friend WithEvents btn_cadastrar_clientes As Button
    Friend WithEvents dgv_infos_clientes_det As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents col_id_cliente As DataGridViewTextBoxColumn
    Friend WithEvents col_nome_cliente As DataGridViewTextBoxColumn
    Friend WithEvents col_compras_cliente As DataGridViewTextBoxColumn
    Friend WithEvents Label21 As Label
    Friend WithEvents group_produtos As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents group_produtos_det As Panel
    Friend WithEvents dgv_lista_produtos_det As DataGridView
    Friend WithEvents col_id_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_nome_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_tipo_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_marca_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_categoria_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_preco_prod As DataGridViewTextBoxColumn
    Friend WithEvents col_estoque_prod As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The ordering combo box and the search text box are declared next to the product grid's
    ''' columns, so the handlers that fill that grid can read them.
    ''' </summary>
    Friend WithEvents cmb_ordenar_produtos_det As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents btn_pesquisar_produtos_det As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents txt_pesquisar_produtos_det As TextBox
    Friend WithEvents btn_adicionar_produtos_det As Button
    Friend WithEvents group_produtos_cad As Panel
    Friend WithEvents Label30 As Label
    Friend WithEvents btn_voltar_produtos_cad As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label35 As Label
    ''' <summary>
    ''' Price and unit count are plain TextBox controls, so they arrive as strings and any numeric
    ''' check or conversion falls to the handling code.
    ''' </summary>
    Friend WithEvents txt_preco_produtos_cad As TextBox
    Friend WithEvents btn_registrar_produtos_cad As Button
    Friend WithEvents txt_nomeproduto_produtos_cad As TextBox
    Friend WithEvents txt_tipo_produtos_cad As TextBox
    Friend WithEvents txt_marca_produtos_cad As TextBox
    Friend WithEvents txt_categoria_produtos_cad As TextBox
    Friend WithEvents txt_unidades_produtos_cad As TextBox
    Friend WithEvents group_relatorios As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents dgv_produtos_vendidos_relatorios As DataGridView
    ''' <summary>
    ''' The start and end pickers are independent, and nothing here keeps the start date before the
    ''' end date.
    ''' </summary>
    Friend WithEvents data_inicio_relatorios As DateTimePicker
    Friend WithEvents Label45 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label38 As Label
    ''' <summary>
    ''' The subtotal is a display-only Label, so it holds text and not a number.
    ''' </summary>
    Friend WithEvents lbl_subtotal_relatorios As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents data_fim_relatorios As DateTimePicker
    Friend WithEvents btn_pesquisar_relatorios As Button
    Friend WithEvents col_id_vnd_relat As DataGridViewTextBoxColumn
    Friend WithEvents col_nome_relat As DataGridViewTextBoxColumn
    Friend WithEvents col_preco_relat As DataGridViewTextBoxColumn
    Friend WithEvents col_qnt_relat As DataGridViewTextBoxColumn
    Friend WithEvents col_val_relat As DataGridViewTextBoxColumn

    ''' <summary>
    ''' A class-level Dim makes these Private instance fields, and each starts at 0.
    ''' </summary>
    Dim direcao As Integer
    Dim velocidade As Integer

End Class
