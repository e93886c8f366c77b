' Windows Forms dialog that creates, edits or displays one equipment record through the equipment
' web service. The constructor loads an existing record by internal number for edit and details
' modes, stores the mode, then calls MontaTela to fill fields and adjust layout. CarregaForm shows
' the form and returns moResult, which only Salvar sets to OK. OK and Apply both run Validar then
' Salvar; Apply also switches the mode to Alteracao and rebuilds the screen, so a record inserted
' with Apply is edited, not re-inserted, on the next save. Overridable Valida and Altera let
' subclasses add checks or withhold the OK result.
Namespace Util.Forms.SCA
Public Class FrmEquipto
    Inherits System.Windows.Forms.Form

    Protected moTipoTela As TipoTela
    Protected moEquip As NorteNix.Servidor.Webservices.ScaEquiptoWS.equiptoED

    ''' <summary>
    ''' Starts as Cancel, so closing the form any way other than a successful save reports Cancel.
    ''' </summary>
    Private moResult As System.Windows.Forms.DialogResult = Windows.Forms.DialogResult.Cancel

    Public Enum TipoTela
        Inclusao = 1
        Alteracao = 2
        Detalhes = 3
    End Enum

    Public ReadOnly Property Equipto() As NorteNix.Servidor.Webservices.ScaEquiptoWS.equiptoED
        Get
            Return moEquip
        End Get
    End Property

    ''' <summary>
    ''' For edit and details modes the record is fetched with consultaSimples, sending only its
    ''' number; nroIntEquipSpecified must be True or the generated proxy omits the number. A Nothing
    ''' reply throws. moTipoTela must be set before MontaTela, which branches on it.
    ''' </summary>
    Public Sub New(ByVal tipoTela As TipoTela, ByVal nroIntEquipto As Integer)
        InitializeComponent()
        Try
            Me.Icon = My.Resources.ic_equipamentos
            If tipoTela <> TipoTela.Inclusao Then
                Dim Equip As New NorteNix.Servidor.Webservices.ScaEquiptoWS.equiptoED
                Equip.nroIntEquip = nroIntEquipto
                Equip.nroIntEquipSpecified = True
                Dim wsEquipto As NorteNix.Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient = _
                    NorteNix.Servidor.FunServ.CreateObjWebService(GetType(NorteNix.Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient))
                Equip = wsEquipto.consultaSimples(Equip)
                If Equip Is Nothing Then Throw New System.Exception("Equipamento não encontrado")
                moEquip = Equip
            End If
            Me.moTipoTela = tipoTela
            MontaTela()
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Public Overridable Function CarregaForm() As System.Windows.Forms.DialogResult
        Try
            ' The second argument is True for Inclusao and Alteracao and False for Detalhes.
            FunGen.ShowForm(Me, moTipoTela <> TipoTela.Detalhes)
            Return moResult
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    'Construtor da Class para uso no modo Design do VB
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overridable Sub MontaTela()
        Try
            ' Cleared first because Apply calls MontaTela again. Each item holds text and code
            ' separated by a pipe, and ValueCol = 1 makes the code (1 or 2) the Value that Salvar
            ' converts with CShort.
            cmbTipo.Clear()
            cmbTipo.AddItem("Smartphone|1", -1)
            cmbTipo.AddItem("Tablet|2", -1)
            cmbTipo.ValueCol = 1
            If moTipoTela = TipoTela.Inclusao Then
                Me.Text = "Novo Equipamento"
                txtCliente.Text = NorteNix.Servidor.FunServ.getMTM.Cliente
                txtIMEI.ReadOnly = False
                txtModelo.ReadOnly = False
                cmbTipo.ReadOnly = False
                ' A new record can only be saved with Apply; after that the mode becomes Alteracao
                ' and OK is enabled.
                Me.btnOK.Enabled = False
                ' The control panel is hidden and its height removed, and the minimum size is
                ' fixed to the smaller form.
                Me.Height -= Me.pnlCamposControle.Height
                Me.MinimumSize = Me.Size
                Me.pnlCamposControle.Visible = False
            Else
                txtDescricao.Text = moEquip.descricao
                txtIMEI.Text = moEquip.imei
                txtModelo.Text = moEquip.modelo
                cmbTipo.Value = moEquip.tipoEquip
                ' The customer box shows the organisation that created the record, not the current
                ' one.
                txtCliente.Text = moEquip.controlePropriedades.ctrOrgInc
                ' Height is added back only while the panel is hidden, so repeated Apply clicks do
                ' not keep growing the form: the first rebuild after an insert restores it once,
                ' later ones skip this.
                If Not Me.pnlCamposControle.Visible Then
                    Me.pnlCamposControle.Visible = True
                    Me.Height += Me.pnlCamposControle.Height
                End If
                Me.MinimumSize = Me.Size
                txtOperadorInc.Text = String.Format("{0}/{1}", moEquip.controlePropriedades.ctrOrgInc, moEquip.controlePropriedades.ctrUsuInc)
                txtDataIncluisao.Text = moEquip.controlePropriedades.ctrDthInc.ToString("dd/MM/yyyy HH:mm:ss")
                ' The last-change fields are filled only when the record carries a change date;
                ' otherwise they keep whatever text they had.
                If moEquip.controlePropriedades.ctrDthAtuSpecified Then
                    txtOperadorAlt.Text = String.Format("{0}/{1}", moEquip.controlePropriedades.ctrOrgAtu, moEquip.controlePropriedades.ctrUsuAtu)
                    txtDataAlteracao.Text = moEquip.controlePropriedades.ctrDthAtu.ToString("dd/MM/yyyy HH:mm:ss")
                End If
                If moTipoTela = TipoTela.Alteracao Then
                    Me.Text = String.Format("Editar Equipamento [Código: {0}]", moEquip.nroIntEquip)
                    txtDescricao.ReadOnly = False
                    ' IMEI is editable only when inserting.
                    txtIMEI.ReadOnly = True
                    txtModelo.ReadOnly = False
                    cmbTipo.ReadOnly = False
                    btnOK.Enabled = True
                ElseIf moTipoTela = TipoTela.Detalhes Then
                    Me.Text = String.Format("Detalhes do Equipamento [Código: {0}]", moEquip.nroIntEquip)
                    txtDescricao.ReadOnly = True
                    txtIMEI.ReadOnly = True
                    txtModelo.ReadOnly = True
                    cmbTipo.ReadOnly = True
                    btnOK.Visible = False
                    btnAplicar.Visible = False
                    btnCancelar.Text = "Fechar"
                End If
            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            If Validar() Then
                Salvar()
                Me.Close()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAplicar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAplicar.Click
        Try
            If Validar() Then
                Salvar()
                ' Uses the number returned by inclui, now in moEquip, for the following altera
                ' call.
                moTipoTela = TipoTela.Alteracao
                MontaTela()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            ' Overwrites an OK left by an earlier Apply, so CarregaForm returns Cancel even if a
            ' save already happened.
            moResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Salvar() 'Salva o registro atual
        Try
            ' A fresh object is built from the screen instead of changing moEquip, so only
            ' description, model, IMEI, type and, when editing, the number are sent.
            Dim Equip As New NorteNix.Servidor.Webservices.ScaEquiptoWS.equiptoED
            Dim wsEquipto As NorteNix.Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient =
                    NorteNix.Servidor.FunServ.CreateObjWebService(GetType(NorteNix.Servidor.Webservices.ScaEquiptoWS.ScaEquiptoRNImplClient))
            Equip.descricao = txtDescricao.Text.Trim
            Equip.modelo = txtModelo.Text.Trim
            Equip.imei = txtIMEI.Text.Trim
            Equip.tipoEquip = CShort(cmbTipo.Value)
            Equip.tipoEquipSpecified = True
            If moTipoTela = TipoTela.Inclusao Then
                Equip = wsEquipto.inclui(Equip)
                ' A Nothing reply leaves moEquip and moResult as they were, with no message.
                If Not Equip Is Nothing Then
                    moEquip = Equip
                    moResult = Windows.Forms.DialogResult.OK
                End If
            Else 'Alteração
                Equip.nroIntEquip = moEquip.nroIntEquip
                Equip.nroIntEquipSpecified = True
                Equip = wsEquipto.altera(Equip)
                ' The Altera hook runs after the server call; returning False keeps the old
                ' moEquip and leaves the result unchanged.
                If (Not Equip Is Nothing) AndAlso (Me.Altera) Then
                    moEquip = Equip
                    moResult = Windows.Forms.DialogResult.OK
                End If
            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks customer, description, type and IMEI in that order, warning about and focusing only
    ''' the first empty one.
    ''' </summary>
    Private Function Validar() As Boolean
        Try
            If String.IsNullOrEmpty(Me.txtCliente.Text) Then
                FunGen.Aviso("Cliente deve ser informado.", Me.txtCliente)
                Me.txtCliente.Focus()
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtDescricao.Text) Then
                FunGen.Aviso("Descrição deve ser informada.", Me.txtDescricao)
                Me.txtDescricao.Focus()
                Return False
            End If
            If String.IsNullOrEmpty(Me.cmbTipo.Text) Then
                FunGen.Aviso("Tipo do Equipamento deve ser informado.", Me.cmbTipo)
                Me.cmbTipo.Focus()
                Return False
            End If
            If String.IsNullOrEmpty(Me.txtIMEI.Text) Then
                FunGen.Aviso("IMEI deve ser informado.", Me.txtIMEI)
                Me.txtIMEI.Focus()
                Return False
            End If
            ' The subclass hook decides only after every built-in check has passed.
            Return Me.Valida()
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Protected Overridable Function Inclui() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Default accepts every change; Salvar asks it after altera returns.
    ''' </summary>
    Protected Overridable Function Altera() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Default adds no extra validation.
    ''' </summary>
    Protected Overridable Function Valida() As Boolean
        Return True
    End Function

End Class
End Namespace
