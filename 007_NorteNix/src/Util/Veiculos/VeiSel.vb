Imports NorteNix.Servidor.Webservices.ConsultarVeiculosWS
Imports NorteNix.Util.Veiculos.ED
Imports NorteNix.Util.Forms

Namespace Util.Veiculos
    ''' <summary>
    ''' Holds the vehicle list from the last search or selection, plus the flags handed to each new
    ''' VeiculoSelecao screen.
    ''' </summary>
    Public Class VeiSel
        Private moLista As ListaVeiculoED
        Private mbAceitaVeicNaoExistente As Boolean
        Private mbLocalizarPlacasEspeciais As Boolean = False
        Private mbLocalizarSomenteEmCirculacao As Boolean = False

        Public Sub New()
            ' Starts with an empty list so QtdItensLista and getVeiculo have something to read
            ' before any search.
            Limpa()
        End Sub
#Region "Propriedades Públicas"
        Public ReadOnly Property QtdItensLista() As Short
            Get
                Return moLista.Count
            End Get
        End Property
        ''' <summary>
        ''' The index goes straight to ListaVeiculoED.Item, so that list does any range checking.
        ''' </summary>
        Public ReadOnly Property getVeiculo(ByVal iIndice As Short) As VeiculoED
            Get
                Return moLista.Item(iIndice)
            End Get
        End Property
        Public ReadOnly Property getVeiculo() As VeiculoED
            Get
                Return moLista.getSelecionado
            End Get
        End Property
        Friend Property ListaParcial() As Boolean
            Get
                Return moLista.ListaParcial
            End Get
            Set(ByVal value As Boolean)
                moLista.ListaParcial = value
            End Set
        End Property
        ''' <summary>
        ''' This is shared and not cached, so each read calls PossuiPerm again for permission "K" on
        ''' VIN/VEI-SEL.
        ''' </summary>
        Public Shared ReadOnly Property IndUsuarioComPrivilegio() As Boolean
            Get
                Return Servidor.FunServ.PossuiPerm("VIN", "VEI-SEL", "K", Nothing)
            End Get
        End Property
        Public CaptionForm, CaptionBotao As String
        Public SemUF As Boolean   'Solicita informacao sobre Veic. que nao possui UF
#End Region
        ''' <summary>
        '''     Propriedade utilizada para setar e retornar uma opção se a seleção aceita veículo que não existe.
        ''' </summary>
        ''' <returns>Retorna um boolean refletindo se a seleção aceita veículos que não existem.</returns>
        ''' <remarks>Hist: <list type="bullet">
        '''                    <item>15/03/2004 - Criação</item>
        '''                </list>        
        ''' </remarks>
        Friend Property AceitaVeiculoNaoExistente() As Boolean
            Get
                Return mbAceitaVeicNaoExistente
            End Get
            Set(ByVal Value As Boolean)
                mbAceitaVeicNaoExistente = Value
            End Set
        End Property
        ''' <summary>
        '''     Propriedade utilizada para setar e retornar uma opção se ao localizar veículos
        ''' é retornados placas especiais (C, M e V)
        ''' </summary>
        ''' <returns>Retorna um boolean refletindo se retornar placas especiais</returns>
        ''' <remarks>Hist: <list type="bullet">
        '''                    <item>20/04/2005 - Criação</item>
        ''' </remarks>
        Friend Property LocalizarPlacasEspeciais() As Boolean
            Get
                Return mbLocalizarPlacasEspeciais
            End Get
            Set(ByVal Value As Boolean)
                mbLocalizarPlacasEspeciais = Value
            End Set
        End Property
        ''' <summary>
        '''     Propriedade utilizada para setar e retornar uma opção se ao localizar veículos
        ''' é retornados somente veículos em circulação e, não baixados.
        ''' </summary>
        ''' <returns>Retorna um boolean refletindo se retornar somente veículos em circulação.</returns>
        ''' <remarks>Hist: <list type="bullet">
        '''                    <item>10/01/2009 - Criação</item>
        ''' </remarks>
        Friend Property LocalizarSomenteEmCirculacao() As Boolean
            Get
                Return mbLocalizarSomenteEmCirculacao
            End Get
            Set(ByVal Value As Boolean)
                mbLocalizarSomenteEmCirculacao = Value
            End Set
        End Property

        ''' <summary>
        '''     Método privado que retorna passado as propiedades necessarias
        '''     para montas a tela.
        ''' </summary>
        ''' <returns>Retorna o private instanciado com as configurações da classe.  </returns>
        ''' <remarks>Hist: <list type="bullet">
        '''                    <item>15/03/2004 - Criação</item>
        ''' </remarks>
        Private Function getFrmVeiSel() As VeiculoSelecao
            ' A new screen is built on every call from the current fields, so the flags must be
            ' set before calling this. Localizar3 and Selecionar3 set them first.
            Return New VeiculoSelecao(CaptionForm, CaptionBotao, SemUF, Me.AceitaVeiculoNaoExistente, mbLocalizarPlacasEspeciais, mbLocalizarSomenteEmCirculacao)
        End Function


#Region "Alimentação da Lista"
        'LOCALIZAR E CARREGA UM UNICO PROCESSO
        Public Function Localizar(ByVal vPlaca As Object, ByVal vChassi As Object, ByVal vUFplaca As Object) As Boolean
            Try
                Return Localizar2(vPlaca, vChassi, vUFplaca, False)
            Catch ex As Exception
                ' Rewrapping keeps the message and the inner exception, but callers only see
                ' System.Exception, not the original type.
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        Public Function Localizar2(ByVal vPlaca As Object, ByVal vChassi As Object, ByVal vUFplaca As Object, ByVal bLocalizarPlacasEspeciais As Boolean) As Boolean
            Try
                Return Localizar3(vPlaca, vChassi, vUFplaca, bLocalizarPlacasEspeciais, False)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        Public Function Localizar3(ByVal vPlaca As Object, ByVal vChassi As Object, ByVal vUFplaca As Object, ByVal bLocalizarPlacasEspeciais As Boolean, ByVal bLocalizarSomenteEmCirculacao As Boolean) As Boolean
            Try
                ' These flags stay set on the instance, so a later MostraTela builds its screen
                ' with the same options.
                mbLocalizarPlacasEspeciais = bLocalizarPlacasEspeciais
                mbLocalizarSomenteEmCirculacao = bLocalizarSomenteEmCirculacao
                ' CStr turns Nothing into an empty string but throws on DBNull. 0L is passed as
                ' the registration number for a plate search.
                moLista = getFrmVeiSel.LocalizarAutomaticamente(CStr(vUFplaca), CStr(vPlaca), CStr(vChassi), 0L)
                If moLista Is Nothing Then
                    ' This returns False and leaves moLista as Nothing; Limpa recreates it.
                    Exit Function
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        'Localiza ou veículos pelo renavam
        Public Function LocalizarPorRenavam(ByVal vRENAVAM As String) As Boolean
            Try
                ' A registration-number search always clears both filters, whatever an earlier
                ' call set.
                mbLocalizarPlacasEspeciais = False
                mbLocalizarSomenteEmCirculacao = False
                ' CLng throws on an empty or non-numeric string such as "" or "12A", and the
                ' caller gets that error wrapped.
                moLista = getFrmVeiSel.LocalizarAutomaticamente("", "", "", CLng(vRENAVAM))
                If moLista Is Nothing Then
                    Exit Function
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ' CARREGA A TELA DE MANUTENÇÃO DO VEICULO
        Public Function MostraTela() As Boolean
            Try
                ' The current list goes to the screen and is replaced by its result. If the screen
                ' returns Nothing, the previous list is gone and this returns False.
                moLista = getFrmVeiSel.CarregaRegistro(moLista)
                If moLista Is Nothing Then
                    Exit Function
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ' CARREGA A TELA DE SELEÇÃO
        Public Function Selecionar(ByVal bAceitarVeiculoNaoExistente As Boolean) As Boolean
            Try
                Return Me.Selecionar2(bAceitarVeiculoNaoExistente, False)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' The ByRef arguments are only read, never assigned, so the caller's variables stay
        ''' unchanged.
        ''' </summary>
        Public Function Selecionar2(ByVal bAceitarVeiculoNaoExistente As Boolean, ByRef bLocalizarPlacasEspeciais As Boolean) As Boolean
            Try
                Return Me.Selecionar3(bAceitarVeiculoNaoExistente, bLocalizarPlacasEspeciais, False)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        Public Function Selecionar3(ByVal bAceitarVeiculoNaoExistente As Boolean, ByRef bLocalizarPlacasEspeciais As Boolean, ByRef bLocalizarSomenteEmCirculacao As Object) As Boolean
            Try
                ' Unlike Localizar3, this also stores the accept-non-existent flag, and it stays
                ' set for later screens.
                mbAceitaVeicNaoExistente = bAceitarVeiculoNaoExistente
                mbLocalizarPlacasEspeciais = bLocalizarPlacasEspeciais
                ' CBool maps Nothing to False and throws on a value it cannot convert, such as
                ' "abc".
                mbLocalizarSomenteEmCirculacao = CBool(bLocalizarSomenteEmCirculacao)
                moLista = getFrmVeiSel.CarregaSelecao()
                If moLista Is Nothing Then
                    Exit Function
                End If
                Return True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' An existing list is emptied in place, so any other reference to it sees the empty list.
        ''' </summary>
        Public Sub Limpa()
            If moLista Is Nothing Then
                moLista = New ListaVeiculoED
            Else
                moLista.Clear()
            End If
        End Sub
#End Region
    End Class
End Namespace
