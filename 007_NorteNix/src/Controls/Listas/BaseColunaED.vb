' Abstract base that holds the settings of one list column: its kind, header, bound property name,
' width, alignment, display format tag, combo history key, domain table and mask, plus flags for
' totals, sorting, visibility, read-only state and per-event cell building. Every setter compares
' the new value with the stored one and does nothing when they match. Otherwise it stores the
' value and reports the property's name, old value, new value and the object's Name through
' EventoPropriedadeModificada. Type is the one setting with a restriction: outside design mode it
' can be set only while it is still NoSet. The enums give each format and column kind a number and
' map many alias names onto those numbers.
Imports NorteNix.Util.FunGen

Namespace Controls.Listas


#Region "BaseColunaED"


    Public MustInherit Class BaseColunaED
        Inherits NorteNix.Controls.Listas.BaseObjED

#Region "Variáveis Privadas"
        ''' <summary>
        ''' The defaults below give a 100-pixel, left-aligned, plain-text column that is visible,
        ''' sortable and read-only until changed.
        ''' </summary>
        Private mbSomatorio As Boolean = False
        Private miType As enTypeColunm = enTypeColunm.NoSet
        Private msHeaderText As String = ""
        Private mbOrdenavel As Boolean = True
        Private mbVisible As Boolean = True
        Private msDataPropertyName As String = ""
        Private mbMontaCelulaPorEvento As Boolean = False
        Private miWidth As Integer = 100
        Private moAlinhamento As System.Windows.Forms.DataGridViewContentAlignment = _
            Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Private moTag As enTypeTag = enTypeTag.Texto
        Private msHistPRCombo As String = ""
        Private msTabDominio As String = ""
        Private mbReadOnly As Boolean = True
        Private mbMostrarCodigoDominio As Boolean = False
        Private msMascara As String = ""
#End Region

#Region "Enumeracoes"
        ''' <summary>
        ''' Values run Texto 0, data 1, data_hms 2, data_hm 3, oficio 4 and multiline 5, then jump
        ''' to 7 for ForData_SAMD and continue up to Numero at 18, so 6 has no name.
        ''' </summary>
        Public Enum enTypeTag

            Texto = 0

            'data
            data
            data_hms
            data_hm
            oficio

            multiline

            ''' <summary>
            ''' The explicit 7 restarts the numbering here; the members that follow take 8 to 11,
            ''' and hms onward continue from 12.
            ''' </summary>
            ForData_SAMD = 7
            ForHora_HHMM
            ForHora_HHMMSS
            ForDataHora_SAMD_HHMM
            ForDataHora_SAMD_HHMMSS

            'hora
            hms
            hm

            'moeda
            Moeda
            Moeda_V99
            Currency
            Currency_V99
            Numero

            ' Names used by designers of other parts for the plain text tag.
            CriterioBusca = Texto
            ''' <summary>
            ''' Aliases take the same value as Texto instead of new numbers, so a stored Tag of 0
            ''' cannot tell which name was used, and Enum.ToString may return any of them.
            ''' </summary>
            NONE = Texto
            NaoTem = Texto
            Nenhum = Texto
            Normal = Texto
            Self = Texto
            Sequencial = Texto
            [String] = Texto
            TText = Texto
            Text = Texto
            Tipo3 = Texto
            Vazio = Texto
            enTPTBNulo = Texto
            prString = Texto
            tString = Texto
            ''' <summary>
            ''' DataHora equals data_hms, value 2, rather than being a separate format.
            ''' </summary>
            DataHora = data_hms

        End Enum

        ''' <summary>
        ''' NoSet is 0, which is also the default of miType; TextBox to ColunaPaiAuxiliar follow as
        ''' 1 to 4, and every alias below equals TextBox.
        ''' </summary>
        Public Enum enTypeColunm
            NoSet
            TextBox
            ComboBox
            CheckBox
            ColunaPaiAuxiliar
            ' Names used by designers of other parts for the text box column.
            BasicoED = TextBox
            Cel = TextBox
            ColTextBox = TextBox
            ED = TextBox
            LabelTexto = TextBox
            Linha = TextBox
            Lista_Criterio = TextBox
            NaoDefinido = TextBox
            Text = TextBox
            Texto = TextBox
            ctVinculada = TextBox
            enTP_STRING = TextBox
            prColunaED = TextBox
        End Enum

#End Region

#Region "Propriedades Publicas"


        Public Property Somatorio() As Boolean
            Get
                Return mbSomatorio
            End Get
            Set(ByVal Value As Boolean)
                ' This pattern is shared by the setters below: the old value is captured before
                ' the field changes so the notification carries both values, and an assignment
                ' equal to the current value sends nothing.
                If mbSomatorio <> Value Then
                    Dim bOld As Boolean = mbSomatorio
                    mbSomatorio = Value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Somatorio", bOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Type() As enTypeColunm
            Get
                Return miType
            End Get
            Set(ByVal Value As enTypeColunm)

                ' Equal values return early, before the design-mode check, so reassigning the
                ' current type or an alias of it never throws.
                If miType <> Value Then

                    ' Or evaluates both sides. Example: at run time a NoSet column may become
                    ' ComboBox once, and a later change to CheckBox throws; in design mode any
                    ' change is accepted.
                    If DesignMode() Or miType = enTypeColunm.NoSet Then
                        Dim iOld As enTypeColunm = miType
                        miType = Value
                        EventoPropriedadeModificada(New ObjEDEventArgs("Type", iOld, Value, Me.Name))
                    Else
                        Throw New System.Exception("Propriedade Name não pode ser alterada em tempo de execução")
                    End If
                End If
            End Set
        End Property

        Public Property HeaderText() As String
            Get
                Return msHeaderText
            End Get
            Set(ByVal Value As String)
                ' VB string comparison treats Nothing as "", so assigning Nothing to an empty
                ' header leaves the field unchanged and sends no notification.
                If msHeaderText <> Value Then
                    Dim sOld As String = msHeaderText

                    msHeaderText = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("HeaderText", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Ordenavel() As Boolean
            Get
                Return mbOrdenavel
            End Get
            Set(ByVal Value As Boolean)
                If mbOrdenavel <> Value Then

                    Dim bOld As Boolean = mbOrdenavel

                    mbOrdenavel = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Ordenavel", bOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return mbVisible
            End Get
            Set(ByVal Value As Boolean)
                If mbVisible <> Value Then

                    Dim bOld As Boolean = mbVisible

                    mbVisible = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Visible", bOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property DataPropertyName() As String
            Get
                Return msDataPropertyName
            End Get
            Set(ByVal Value As String)
                ' The text is stored as given; nothing here checks that it names a real property.
                If msDataPropertyName <> Value Then
                    Dim sOld As String = msDataPropertyName

                    msDataPropertyName = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("DataPropertyName", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property MontaCelulaPorEvento() As Boolean
            Get
                Return mbMontaCelulaPorEvento
            End Get
            Set(ByVal Value As Boolean)
                If mbMontaCelulaPorEvento <> Value Then

                    Dim sOld As String = mbMontaCelulaPorEvento

                    mbMontaCelulaPorEvento = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("MontaCelulaPorEvento", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return miWidth
            End Get
            Set(ByVal Value As Integer)
                ' There is no range check: zero or negative widths are stored and reported like
                ' any other value.
                If miWidth <> Value Then
                    Dim iOld As Integer = miWidth

                    miWidth = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Width", iOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Alinhamento() As System.Windows.Forms.DataGridViewContentAlignment
            Get
                Return moAlinhamento
            End Get
            Set(ByVal Value As System.Windows.Forms.DataGridViewContentAlignment)
                ' Any value of the alignment type is accepted, including numbers that are not
                ' defined members.
                If moAlinhamento <> Value Then

                    Dim iOld As System.Windows.Forms.DataGridViewContentAlignment = moAlinhamento

                    moAlinhamento = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Alinhamento", iOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Tag() As enTypeTag
            Get
                Return moTag
            End Get
            Set(ByVal Value As enTypeTag)
                ' Aliases such as Normal or Text equal Texto, so switching between them is not a
                ' change and sends nothing.
                If moTag <> Value Then

                    Dim iOld As enTypeTag = moTag

                    moTag = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Tag", iOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Historico_PRCombos() As String
            Get
                Return msHistPRCombo
            End Get
            Set(ByVal Value As String)
                ' Stored as plain text; the same Nothing-equals-empty rule as HeaderText applies.
                If msHistPRCombo <> Value Then
                    Dim sOld As String = msHistPRCombo

                    msHistPRCombo = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Historico_PRCombos", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Tabela_Dominio() As String
            Get
                Return msTabDominio
            End Get
            Set(ByVal Value As String)
                ' Stored unchecked, like the other string settings.
                If msTabDominio <> Value Then
                    Dim sOld As String = msTabDominio

                    msTabDominio = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Tabela_Dominio", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property [ReadOnly]() As Boolean
            Get
                Return mbReadOnly
            End Get
            Set(ByVal Value As Boolean)
                ' Columns start read-only, so editing requires setting this to False explicitly.
                If mbReadOnly <> Value Then

                    Dim bOld As Boolean = mbReadOnly

                    mbReadOnly = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("ReadOnly", bOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Mostrar_Codigo_Dominio() As Boolean
            Get
                Return mbMostrarCodigoDominio
            End Get
            Set(ByVal Value As Boolean)
                If mbMostrarCodigoDominio <> Value Then

                    Dim sOld As String = mbMostrarCodigoDominio

                    mbMostrarCodigoDominio = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Mostrar_Codigo_Dominio", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property Mascara() As String
            Get
                Return msMascara
            End Get
            Set(ByVal Value As String)
                ' The mask string is kept as given; this class does not apply or validate it.
                If msMascara <> Value Then
                    Dim sOld As String = msMascara

                    msMascara = Value
                    EventoPropriedadeModificada( _
                        New ObjEDEventArgs("Mascara", sOld, Value, Me.Name))
                End If
            End Set
        End Property

#End Region

    End Class

#End Region

End Namespace
