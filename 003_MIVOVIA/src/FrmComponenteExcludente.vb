' Lets the user choose which components exclude the component passed to the constructor. The
' constructor stores that component, creates the web service client and fills two lists:
' candidates of the same vehicle type and the exclusions already stored. The add handlers move
' items from the candidate list to the exclusions list and set a change flag. OK calls salvar,
' which sends the whole exclusions list, reloads it and clears the flag; only then is
' excludenteAtualizado raised and the form closed.
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais

Imports System.Runtime.InteropServices
Imports System.Xml.Serialization

Imports SELTETOR


Imports SELTETOR.CdvComponenteSoapWS


Public Class FrmComponenteExcludente

    'Permissões
    Dim mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Dim mPermRemover As NorteNix.Servidor.Permissoes.Permissao

    ''' <summary>
    ''' Set by adicionar and cleared only at the end of a save that threw no exception; salvar sends
    ''' nothing while it is False.
    ''' </summary>
    Private m_bHasChange As Boolean = False
    ''' <summary>
    ''' Component being edited: its nroIntComponente is side A of every pair sent, and its
    ''' tipoVeiculoED selects the candidates.
    ''' </summary>
    Private m_componenteED As componenteED
    Private m_ComponenteRN As ComponenteSoapClient

    Public Event excludenteAtualizado()

    ''' <summary>
    ''' An exception at any step goes to TrataErro and skips the steps after it, so the form can
    ''' still open with one or both lists empty.
    ''' </summary>
    Sub New(ByVal componenteED As componenteED)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois de InitializeComponent().
        Try
            m_componenteED = componenteED

            txtComponente.Text = componenteED.pecaED.nomeReduzido


            'Instaciando da camada de regras
            m_ComponenteRN = SELTETOR.CCdvGen.CreateWS(GetType(ComponenteSoapClient))

            mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "ADICIONAR")
            mPermRemover = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "REMOVER")


            PopulaComponentes()
            PopulaExcludentes()

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PopulaComponentes()
        Dim compArray As componenteVO()
        Try
            ' Adds the vehicle type to the group caption; for example "Componentes" with "Carro"
            ' becomes "Componentes (CARRO)".
            gbComponentes.Text = gbComponentes.Text + " (" + m_componenteED.tipoVeiculoED.txtDescricao.ToUpper + ")"

            ' The filter object carries only the vehicle type. A Nothing result leaves the list
            ' empty.
            compArray = m_ComponenteRN.listaReduzida(New SELTETOR.CdvComponenteSoapWS.componenteED With {.tipoVeiculoED = m_componenteED.tipoVeiculoED})
            If Not compArray Is Nothing Then
                For Each comp As componenteVO In compArray
                    lstComponentes.Items.Add(comp)
                Next
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PopulaExcludentes()
        Dim compArray As componenteED()

        Try
            ' The xxxSpecified flag must be True, or XmlSerializer leaves the value-type number
            ' out of the request.
            compArray = m_ComponenteRN.listaExcludente(New SELTETOR.CdvComponenteSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_componenteED.nroIntComponente})

            ' The remove buttons are only disabled here; when exclusions exist their state is left
            ' as it was.
            If compArray Is Nothing Then
                btnRemover.Enabled = False
                btnRemoverTodos.Enabled = False
            Else
                For Each comp As componenteED In compArray
                    ' Each result is turned into a componenteVO so both lists hold the same type,
                    ' since salvar reads every exclusions item as componenteVO.
                    Dim componente As New SELTETOR.CdvComponenteSoapWS.componenteVO With {.nroIntComponenteSpecified = True, .nroIntComponente = comp.nroIntComponente, .nomeComponente = comp.nomeComponente}
                    lstExcludentes.Items.Add(componente)
                Next
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With bRemover False the caller must clear lstComponentes itself. This is how the add-all
    ''' loop works, because removing items inside its For Each would break the enumeration.
    ''' </summary>
    Private Sub adicionar(ByVal itemFavorito As Object, ByVal bRemover As Boolean)
        Try
            'Adicionando o componente na lista de Excludentes
            m_bHasChange = True
            lstExcludentes.Items.Add(itemFavorito)

            If bRemover Then
                lstComponentes.Items.Remove(itemFavorito)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub salvar()
        Dim componenteExcludenteEDarray() As componenteExcludenteED ' note excludente é um relacionamento M x N
        Dim retorno As Int32
        Try
            If m_bHasChange Then
                ' Begins with one empty slot, and the array grows only once the last slot is
                ' filled. For example, the first item fills slot 0; the second finds slot 0 set,
                ' grows to two slots and fills slot 1. So n items give n pairs.
                ReDim componenteExcludenteEDarray(0)
                If lstExcludentes.Items.Count > 0 Then
                    For Each itemExcludente As componenteVO In lstExcludentes.Items
                        If Not componenteExcludenteEDarray(UBound(componenteExcludenteEDarray)) Is Nothing Then
                            ReDim Preserve componenteExcludenteEDarray(UBound(componenteExcludenteEDarray) + 1)
                        End If
                        ' The full list is sent each time, not only the changes: each pair joins
                        ' the edited component (A) with one listed item (B).
                        Dim componenteED As New componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_componenteED.nroIntComponente}
                        Dim componentexcludenteED As New componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = itemExcludente.nroIntComponente}

                        componenteExcludenteEDarray(UBound(componenteExcludenteEDarray)) = New componenteExcludenteED With {.componenteEDA = componenteED, .componenteEDB = componentexcludenteED}

                    Next
                Else
                    ' With no excludentes left, the array still holds one element: a pair with
                    ' only side A set, so the service clears the exclusions of this component.
                    componenteExcludenteEDarray(0) = New componenteExcludenteED With {.componenteEDA = New componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_componenteED.nroIntComponente}}
                End If

                ' If this throws, the flag is never cleared, so OK keeps the form open.
                retorno = m_ComponenteRN.incluiExcludentes(componenteExcludenteEDarray)

                SELTETOR.CCdvGen.Aviso("Registro(s) atualizado(s) com sucesso.", "Componentes Adicionais", vbInformation)

                ' Cleared before the reload because PopulaExcludentes only appends.
                lstExcludentes.Items.Clear()

                PopulaExcludentes()

                m_bHasChange = False
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            If lstComponentes.SelectedItems.Count > 0 Then
                ' Only the single SelectedItem is moved, and it leaves the candidates so it cannot
                ' be added twice.
                adicionar(lstComponentes.SelectedItem, True)
            Else
                SELTETOR.CCdvGen.Aviso("Selecione pelo menos um Tipo de Veículo.", "Adicionar Item", vbOKOnly)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionarTodos_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnAdicionarTodos.Click
        Try
            ' Every candidate is copied unchanged, and the list is emptied once after the loop.
            For Each item As Object In lstComponentes.Items
                adicionar(item, False)
            Next

            lstComponentes.Items.Clear()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            ' salvar handles its own exceptions. The change flag stays set when the save fails,
            ' so the form stays open; otherwise the event is raised and the form closes.
            salvar()

            If m_bHasChange Then Exit Sub

            RaiseEvent excludenteAtualizado()

            Me.Close()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same move as Adicionar but shows no warning when nothing is selected.
    ''' </summary>
    Private Sub lstComponentes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstComponentes.DoubleClick
        Try
            If lstComponentes.SelectedItems.Count > 0 Then
                adicionar(lstComponentes.SelectedItem, True)
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
