' A vehicle-entry control that looks a vehicle up by plate or chassis and fills the type, make,
' model and year combos from the result, or clears them so a new vehicle can be entered. Plate
' edits and leaving the chassis box call pesquisaVeiculo, which keeps the found record in
' mVeiculoED and locks the fields it filled; limparDados reloads the lists, unlocks them and sets
' mVeiculoED back to Nothing. The combos cascade: a type selection reloads makes, a make reloads
' models and a model reloads years, and each clears the levels below it. Inicializar fills the
' starting type and make lists.
Imports SELTETOR.CdvMarcaSoapWS
Imports NorteNix.Util

Public Class CdvVeiculo

    ''' <summary>
    ''' Raised when the type combo changes selection and when a search finds no vehicle, so the host
    ''' form can react to the type being reset.
    ''' </summary>
    Public Event TrocaTipoVeiculo As EventHandler

    ''' <summary>
    ''' Record from the last successful search; Nothing means no looked-up vehicle is loaded, which
    ''' Contem_Veiculo reports and the change handlers use to decide whether to clear.
    ''' </summary>
    Private mVeiculoED As CdvVeiculoSoapWS.veiculoED

    Public Property Cod_TipoVeiculo() As Integer
        Get
            ' Any exception while reading Value is turned into 0, the same value atualizaMarcas
            ' treats as "no type".
            Try
                Return cbVeiculoTipo.Value
            Catch ex As Exception
                Return 0
            End Try
        End Get
        Set(ByVal value As Integer)
            cbVeiculoTipo.Value = value
        End Set
    End Property

    Public ReadOnly Property Nome_TipoVeiculo() As String
        Get
            Return cbVeiculoTipo.Text.Trim
        End Get
    End Property

    Public Property Txt_Placa() As String
        Get
            Return cbVeiculoPlaca.Text.Trim
        End Get
        Set(ByVal value As String)
            cbVeiculoPlaca.Text = value
        End Set
    End Property

    Public ReadOnly Property Txt_Chassi() As String
        Get
            Return txtVeiculoChassi.Text.Trim
        End Get
    End Property

    Public Property Cod_Marca() As Integer
        Get
            Try
                Return cbVeiculoMarca.Value
            Catch ex As Exception
                Return 0
            End Try
        End Get
        Set(ByVal value As Integer)
            cbVeiculoMarca.Value = value
        End Set
    End Property

    Public ReadOnly Property Nome_Marca() As String
        Get
            Return cbVeiculoMarca.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' True shows the free-text model box and hides the model combo; Nome_Modelo reads whichever of
    ''' the two is visible.
    ''' </summary>
    Public WriteOnly Property Modelo_TextoLivre() As Boolean
        Set(ByVal value As Boolean)
            cbVeiculoModelo.Visible = Not value
            txtVeiculoModelo.Visible = value
        End Set
    End Property

    Public Property Nro_Int_Modelo() As Integer
        Get
            Try
                Return cbVeiculoModelo.Value
            Catch ex As Exception
                Return 0
            End Try
        End Get
        Set(ByVal value As Integer)
            cbVeiculoModelo.Value = value
        End Set
    End Property

    Public ReadOnly Property Nome_Modelo() As String
        Get
            If cbVeiculoModelo.Visible Then
                Return cbVeiculoModelo.Text.Trim
            Else
                Return txtVeiculoModelo.Text.Trim
            End If
        End Get
    End Property

    Public Property Ano_Modelo() As String
        Get
            Return cbVeiculoAno.Text
        End Get
        Set(ByVal value As String)
            cbVeiculoAno.Text = value
        End Set
    End Property

    Public Property Largura() As Integer
        Get
            Return Width
        End Get
        Set(ByVal value As Integer)
            ' Keeps the inner group box 10 pixels narrower than the control, e.g. 400 gives a
            ' 390-wide group box.
            gbVeiculo.Width = value - 10
            Width = value
        End Set
    End Property

    Public WriteOnly Property MinLarguraGB() As Integer
        Set(ByVal value As Integer)
            ' A height of 0 leaves the minimum height unconstrained, so only the width is bounded.
            gbVeiculo.MinimumSize = New Size(value, 0)
        End Set
    End Property

    Public ReadOnly Property Contem_Veiculo() As Boolean
        Get
            Return Not mVeiculoED Is Nothing
        End Get
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Inicializar()
        Try
            ' Types are limited to active ones while makes include every situation; any failure is
            ' rethrown with the original as inner exception.
            CCdvGen.montaComboTipoVeiculo(cbVeiculoTipo, True, tpSituacao.Ativos)
            CCdvGen.montaComboMarca(cbVeiculoMarca, True, tpSituacao.Todos)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub pesquisaVeiculo()
        Dim achou As Boolean = False
        Dim veiculoED As CdvVeiculoSoapWS.veiculoED = Nothing

        ' Plate takes precedence: a 7-character plate or one accepted as old format searches by
        ' plate even if a chassis is typed; e.g. plate "AB12" with a 17-character chassis searches
        ' by chassis, and an 8-character chassis with no valid plate searches nothing and leaves
        ' veiculoED as Nothing.
        If cbVeiculoPlaca.Text.Trim.Length = 7 Or CCdvGen.VerificaFormatoPlacaAntiga(cbVeiculoPlaca.Text.Trim) Then
            veiculoED = CCdvGen.pesquisaVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = cbVeiculoPlaca.Text.Trim})
        ElseIf txtVeiculoChassi.Text.Trim.Length >= 10 And txtVeiculoChassi.Text.Trim.Length <= 21 Then
            veiculoED = CCdvGen.pesquisaVeiculo(New CdvVeiculoSoapWS.veiculoED() With {.txtChassi = txtVeiculoChassi.Text.Trim})
        End If

        If Not veiculoED Is Nothing Then
            If Not veiculoED.modelo Is Nothing Then
                cbVeiculoTipo.Clear()
                ' The identifier the user left empty is filled from the record and locked, while
                ' the one they typed stays editable; limparDados later blanks only the locked one.
                If cbVeiculoPlaca.Text.Trim.Length = 0 Then
                    ' ReadOnly is set before Text so the resulting TextChanged is ignored by
                    ' PlacaChanged and does not start a second search.
                    cbVeiculoPlaca.ReadOnly = True
                    If Not veiculoED.txtPlaca Is Nothing Then cbVeiculoPlaca.Text = veiculoED.txtPlaca.Trim
                ElseIf txtVeiculoChassi.Text.Trim.Length = 0 Then
                    txtVeiculoChassi.ReadOnly = True
                    txtVeiculoChassi.Text = veiculoED.txtChassi.Trim
                End If
                If Not cbVeiculoTipo.Items.Contains(veiculoED.modelo.tipoVeiculoED.codTipoVeiculo) Then
                    cbVeiculoTipo.Items.Add(veiculoED.modelo.tipoVeiculoED)
                Else
                    CCdvGen.montaComboTipoVeiculo(cbVeiculoTipo, True, tpSituacao.Ativos)
                End If
                ' Type, then make, then model is the same order as the cascade handlers below,
                ' each of which clears and reloads the levels beneath it.
                cbVeiculoTipo.Value = veiculoED.modelo.tipoVeiculoED.codTipoVeiculo
                If Not veiculoED.modelo.marcaED Is Nothing Then
                    ' The record's make is appended only when the list lacks it, so the second
                    ' Value assignment can find it.
                    cbVeiculoMarca.Value = veiculoED.modelo.marcaED.nroIntMarca
                    If cbVeiculoMarca.SelectedIndex = -1 Then
                        cbVeiculoMarca.Items.Add(veiculoED.modelo.marcaED)
                        cbVeiculoMarca.Value = veiculoED.modelo.marcaED.nroIntMarca
                    End If
                End If
                cbVeiculoModelo.Value = veiculoED.modelo.nroIntModelo
            End If
            ' A known model year is shown and locked; without one the year stays editable for the
            ' user.
            If veiculoED.anoModelo > 0 Then
                cbVeiculoAno.Text = veiculoED.anoModelo
                cbVeiculoAno.ReadOnly = True
            Else
                cbVeiculoAno.ReadOnly = False
            End If
            mVeiculoED = veiculoED
            achou = True
        End If

        ' Nothing found: the form is reset and listeners are told the type may have changed.
        If Not achou Then
            limparDados()
            RaiseEvent TrocaTipoVeiculo(Me, EventArgs.Empty)
        End If

        ' After a hit, type and make are locked to the record; the model combo is locked in both
        ' outcomes.
        cbVeiculoTipo.ReadOnly = achou
        cbVeiculoMarca.ReadOnly = achou
        cbVeiculoModelo.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Resets the control to the "new vehicle" state; errors go to FunGen.TrataErro instead of
    ''' propagating, as in every handler below.
    ''' </summary>
    Private Sub limparDados()
        Try
            CCdvGen.montaComboTipoVeiculo(cbVeiculoTipo, True, tpSituacao.Ativos)
            CCdvGen.montaComboMarca(cbVeiculoMarca, True, tpSituacao.Todos)
            ' Chassis is checked first, so only one identifier is blanked and unlocked per call.
            If txtVeiculoChassi.ReadOnly Then
                txtVeiculoChassi.Text = ""
                txtVeiculoChassi.ReadOnly = False
            ElseIf cbVeiculoPlaca.ReadOnly Then
                cbVeiculoPlaca.Text = ""
                cbVeiculoPlaca.ReadOnly = False
            End If
            If cbVeiculoTipo.SelectedIndex <> -1 Then
                cbVeiculoTipo.SelectedIndex = -1
            End If
            If cbVeiculoMarca.SelectedIndex <> -1 Then
                cbVeiculoMarca.SelectedIndex = -1
            End If
            If cbVeiculoModelo.SelectedIndex <> -1 Then
                cbVeiculoModelo.SelectedIndex = -1
            End If
            If Not String.IsNullOrEmpty(cbVeiculoAno.Text) Then
                cbVeiculoAno.Text = String.Empty
            End If
            ' With no record loaded the model goes back to free text until a make with models is
            ' picked.
            Modelo_TextoLivre = True
            ' só habilita essas porque já foram preenchidos, isso não quer dizer que nesse momento o cara tenha digitado alguma coisa errada
            ' existe a possibilidade da pessoa ter digitado algo em outros campos e depois definido alguma coisa errado que ela poderia 
            ' originar um outro registro em um carro que já não possuísse cadastro, por isso essas duas deverão já ter sido pesquisadas no início 
            cbVeiculoMarca.ReadOnly = False
            cbVeiculoTipo.ReadOnly = False
            mVeiculoED = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cbVeiculoPlaca_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbVeiculoPlaca.KeyUp
        Try
            ' Every key except the four arrows and Return gets SuppressKeyPress set to True.
            If e.KeyCode <> System.Windows.Forms.Keys.Left And _
                           e.KeyCode <> System.Windows.Forms.Keys.Right And _
                           e.KeyCode <> System.Windows.Forms.Keys.Down And _
                           e.KeyCode <> System.Windows.Forms.Keys.Up And _
                           e.KeyCode <> System.Windows.Forms.Keys.Return Then
                e.SuppressKeyPress = True
            Else
                e.SuppressKeyPress = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PlacaChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbVeiculoPlaca.TextChanged, cbVeiculoPlaca.SelectedIndexChanged
        Try
            ' A locked plate was filled by a search, so its change events are skipped.
            If Not cbVeiculoPlaca.ReadOnly Then
                If cbVeiculoPlaca.Text.Trim.Length = 7 Or CCdvGen.VerificaFormatoPlacaAntiga(cbVeiculoPlaca.Text.Trim) Then
                    ' Returns early when the plate equals the loaded record's plate, avoiding a
                    ' repeat search for the same vehicle.
                    If Not mVeiculoED Is Nothing AndAlso Not mVeiculoED.txtPlaca Is Nothing AndAlso cbVeiculoPlaca.Text.Trim = mVeiculoED.txtPlaca.Trim Then Return
                    pesquisaVeiculo()
                ElseIf Contem_Veiculo Then
                    limparDados()
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on Leave rather than per keystroke, so the chassis search happens once the user moves
    ''' on.
    ''' </summary>
    Private Sub ChassiChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVeiculoChassi.Leave
        Try
            If Not txtVeiculoChassi.ReadOnly Then
                ' Over 7 characters enters pesquisaVeiculo, which itself only searches by chassis
                ' at 10 to 21 characters; an 8- or 9-character chassis with no valid plate ends in
                ' limparDados.
                If txtVeiculoChassi.Text.Trim.Length > 7 Then
                    pesquisaVeiculo()
                ElseIf Contem_Veiculo() Then
                    limparDados()
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ChassiTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVeiculoChassi.TextChanged
        Try
            ' Clears when the chassis is emptied, or when it no longer matches the loaded record's
            ' chassis.
            If txtVeiculoChassi.Text.Trim.Length = 0 OrElse _
               (Not mVeiculoED Is Nothing AndAlso _
               mVeiculoED.txtChassi <> txtVeiculoChassi.Text.Trim AndAlso _
               Contem_Veiculo()) Then
                limparDados()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub atualizaMarcas(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbVeiculoTipo.SelectedIndexChanged
        Try
            If cbVeiculoMarca.ListCount > 0 Then
                cbVeiculoMarca.Clear()
            End If
            ' Type 0 lists all active makes and lets the model be typed freely; any other type
            ' lists only active makes for that type.
            If cbVeiculoTipo.Value = 0 Then
                Modelo_TextoLivre = True
                CCdvGen.montaComboMarca(cbVeiculoMarca, True, tpSituacao.Ativos)
                txtVeiculoModelo.ReadOnly = False
            Else
                Modelo_TextoLivre = True
                Dim tipoED As New tipoVeiculoED
                ' The Specified flag must be True or the SOAP proxy leaves codTipoVeiculo out of
                ' the request.
                tipoED.codTipoVeiculoSpecified = True
                tipoED.codTipoVeiculo = cbVeiculoTipo.Value
                CCdvGen.montaComboMarca(cbVeiculoMarca, tipoED, True, tpSituacao.Ativos)
            End If
            ' Models and years are emptied and the year is locked until a new model is chosen.
            cbVeiculoModelo.Clear()
            cbVeiculoAno.Clear()
            cbVeiculoAno.ReadOnly = True
            RaiseEvent TrocaTipoVeiculo(Me, EventArgs.Empty)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub atualizaModelos(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbVeiculoMarca.SelectedIndexChanged
        Try
            If cbVeiculoModelo.ListCount > 0 Then
                cbVeiculoModelo.Clear()
            End If
            ' A chosen make loads its active models into an editable DropDown combo; make 0 falls
            ' back to the free-text model box.
            If cbVeiculoMarca.Value > 0 Then
                Modelo_TextoLivre = False
                Dim marcaED As New marcaED
                marcaED.nroIntMarcaSpecified = True
                marcaED.nroIntMarca = cbVeiculoMarca.Value
                CCdvGen.montaComboModelo(cbVeiculoModelo, marcaED, True, tpSituacao.Ativos)
                cbVeiculoModelo.DropDownStyle = ComboBoxStyle.DropDown
                cbVeiculoModelo.ReadOnly = False
            Else
                Modelo_TextoLivre = True
            End If
            ' Any make change invalidates the year list, which stays locked until atualizaAnos
            ' runs for a model.
            cbVeiculoAno.Clear()
            cbVeiculoAno.ReadOnly = True
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub atualizaAnos(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbVeiculoModelo.SelectedIndexChanged
        Try
            If cbVeiculoAno.ListCount > 0 Then
                cbVeiculoAno.Clear()
            End If
            ' Years are loaded only for a real model; model 0 leaves the list empty and the year
            ' locked.
            If cbVeiculoModelo.Value > 0 Then
                Dim modeloED As New SELTETOR.CdvMarcaModeloRenavamSoapWS.modeloED
                modeloED.nroIntModeloSpecified = True
                modeloED.nroIntModelo = cbVeiculoModelo.Value
                CCdvGen.montaComboAno(cbVeiculoAno, modeloED, True)
            End If
            cbVeiculoAno.ReadOnly = cbVeiculoModelo.Value = 0
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
