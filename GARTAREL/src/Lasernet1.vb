' Holds program-wide state as public module fields: environment details read once at start-up,
' form references, filter and running-total scratch values, operator settings, and one path field
' per data table. xSetPath fills the table path fields from mPath1, mPath2, mPath3, mPath6 and
' mOper, so those must be assigned before it runs, and any code that opens a table through a path
' field depends on that call having happened. xLang picks one of four strings by mLang, and
' Exit_Query uses it for its prompt. xSetKey turns arrow and function keys into focus moves or
' modal dialogs. Exit_Query calls Apollo's sx_CloseAll, asks for confirmation, disposes the form
' whose code is in mLast, and ends the process.
Partial Module Lasernet1
    Public mLocalX As String
    Public mLocNmX As String
    Public mHashCode As String, xHashStr As String, mHashString As String
    Public mATCUD As String
    Public mOmmitTotals As Boolean

    ''' <summary>
    ''' These are Public Shorts, not constants, so any code can reassign them. The three OPEN_
    ''' values are distinct (0, 1, 2), and SDEFOX shares the value 2 with OPEN_EXCLUSIVE.
    ''' </summary>
    Public SDEFOX As Short = 2, OPEN_EXCLUSIVE As Short = 2, OPEN_READONLY As Short = 1, OPEN_READWRITE As Short = 0
    Public mPrgFolder As String
    ''' <summary>
    ''' These four values are read once, when the module is first initialised, and stored as Object.
    ''' A later change to the machine, user or environment is not seen until the program restarts.
    ''' </summary>
    Public mMachineName As Object = Environment.MachineName
    Public mOSVersion As Object = Environment.OSVersion.ToString
    Public mUserName As Object = Environment.UserName
    ''' <summary>
    ''' Environment.GetEnvironmentVariable returns Nothing when TERM is not defined, so code reading
    ''' mTermId must allow for Nothing as well as text.
    ''' </summary>
    Public mTermId As Object = Environment.GetEnvironmentVariable("TERM")

    Public mCertNumber As String = "539"

    ''' <summary>
    ''' Exit_Query picks one of these form references by the code in mLast. For example, "180"
    ''' selects F180, "L80" selects FL80 and "INV" selects FIVL. A form must be assigned here before
    ''' it is disposed through that path.
    ''' </summary>
    Public F180 As Form, FL80 As Form, FK80 As Form, F580 As Form, F590 As Form, FS80 As Form, F280 As Form, FF80 As Form, F770 As Form, F780 As Form
    Public F232 As Form, FTRF As Form, F485 As Form, F486 As Form, F480 As Form, FOPE As Form, FLOG As Form, FMNU As Form, FIVL As Form
    Public FACT As Form, FPROC As Form, FORC As Form, FOBR As Form, FMED As Form
    Public mTab1 As String, mTab2 As String, mTab3 As String, mTab4 As String, mTab5 As String, mTab6 As String
    Public mTab7 As String, mTab8 As String, mTab9 As String, mTab10 As String, mTab11 As String, mTab12 As String
    Public mAutorizaRentabilidades As Object
    Public mAutorizaPrint As Object
    Public mSmallScreen As Boolean
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string comparisons work on it before
    ''' anything is selected.
    ''' </summary>
    Public mSelectedProduct As String = ""
    Public mCompanyId As String, mCompanyId3 As String, mCompanyId4 As String
    Public mCompanyIdLong As String
    Public mCompanyAddr As String
    Public mSigla As String, mUserCountry As String, mModulo As String, mWarnings As String
    Public mAlreadyAsked As Boolean
    Public mType As String, mInvFiltro As String, mEncFiltro As String, mOrcFiltro As String, mObrFiltro As String, mRecFiltro As String, mCRFiltro As String, mBAFiltro As String
    Public mForFiltro As String, mCPFiltro As String, mPGFiltro As String, mMovFiltro As String, mTransfFiltro As String, mBobFiltro As String, mLocFiltro As String
    Public mDocName As String, mEnvironment As String, mHelpFile As String, mEnters As String, m_next_prg As String, m_last_prg As String, mFunction As String, mSubFunction As String, mSubFunction1 As String, mSubFunction2 As String, mTabela As String
    Public mCallFrom As String, mReport As String, mSubRep As String, mSubRep2 As String, mRepName As String, mFilter As String, mFilterPro As String, xFilter As String, mPrtFilter As String, mSubFilter As String
    Public mSummary As Boolean, mSubTotais As Boolean, mSelectedSort As String
    Public mResult As String
    Public mProdButton As String, mChangeSeq As Boolean
    Public mGraficos As String, mPressed As Boolean
    Public w_password As String, w_operador As String, mAutorizado As Boolean
    ''' <summary>
    ''' These installed flags are kept as the strings "0" and "1", not Booleans. Any test must
    ''' compare text, and only mOutlookInstalled starts as "1".
    ''' </summary>
    Public mAdobeInstalled As String = "0", mExcelInstalled As String = "0", mWordInstalled As String = "0", mOutlookInstalled As String = "1"
    Public mFormatoFatura As String = "1", mTipodeCalculo As String = "G"
    Public mClassLen As Integer
    Public mPointerP1 As Double, mPointerP2 As Double, mPointerA1 As Double, mPointerT1 As Double, mPointerG1 As Double, mPointerG2 As Double
    Public mProduct As String, mProdName As String, mMatricula As String, mOrcam As String
    Public mOrcRec As Integer, mFlupRec As Integer, mObraRec As Integer
    Public mOrigNotes As String, mObrasViewType As String, mNotesText As String, mNotesRecord As Double, mFindInd As String
    ''' <summary>
    ''' Taken from the current culture when the module starts. Under en-US, for example, this holds
    ''' ".".
    ''' </summary>
    Public mDecSym As String = System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
    ''' <summary>
    ''' Despite its name, this holds the culture's group separator, not the decimal one. Under
    ''' en-US, for example, it is ",", while mDecSym is ".".
    ''' </summary>
    Public mDecSep As String = System.Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator
    Public mProdlen As Integer, mDec As Integer
    Public mInicioStocks As Date, mErrosTexto As String, mTblRec As Double, mDocTp As String, mConta As String, mStockTp As String, mMsg As String, mBalTotal As Double, mLimite As Double
    Public mTransformId As String, mStruId As String
    Public mReciboAutomatico As String, mGrupo As String, mEcoProd As String, mEcoDt As Date, mTotRecs As Double
    Public mTipoConta As String, mCliCode As String, mForCode As String, mAECode As String, mCliName As String, mForName As String, mCliClass As String, mNumber As String, mProcess As String, mVend As String, mStatus As String
    Public mTotGross As Double, mTotLiq As Double, mTotDesct As Double, mTotIva As Double, mTotComIva As Double, mTotVenda As Double, mTotCusto As Double, mTotLucro As Double, mMargem As Double
    Public mPlafond As Double, mPlafMoe As String, mPlafInt As Double, mPlafond2 As Double, mPlafInt2 As Double
    Public mBalance As Double, mBalance1 As Double, mBalance2 As Double
    Public mQuant As Double, mUnit As Double, mUnit1 As Double, mUnit2 As Double, mUnit3 As Double, mUnit4 As Double, mUnit5 As Double, mUnit6 As Double, mCusto As Double
    ''' <summary>
    ''' Each of these dates is parsed by DateValue under the current culture when the module is
    ''' initialised. The English month-name text keeps the parse independent of day/month order.
    ''' </summary>
    Public mIva5Changed As Date = DateValue("July 1, 2008")
    Public mIva6Changed As Date = DateValue("July 1, 2010")
    Public mIva7Changed As Date = DateValue("January 1, 2011")
    Public mOriginalUnitBeforeDiscount As Double, mOriginalUnitAfterDiscount As Double, mUnitBeforeDiscount As Double, mUnitAfterDiscount As Double, mDesct1 As Double, mDesct2 As Double, mDesct3 As Double, mDesct4 As Double, mDesctCd As String, mGross As Double, mLiq As Double
    Public mMoeda As String, mCambio As Double, mRound As Integer, mDesctAmt As Double, mTaxaIva As Double, mIvaAmt As Double, mValComIva As Double, mExtenso As String
    Public mInvDt As String, mBank As String, mVal1 As Double, mVal2 As Double
    Public mActDescr As String, mActName As String, mActGrupo As String, mActNumber As String, mActRec As Double, mActivType As String
    Public mBaseVenda As String, mBaseCusto As String, mArmazemDefeito As String, mNib As String
    Public mCol1 As String, mCol2 As String, mCol3 As String, mCol4 As String, mCol5 As String, mCol6 As String
    Public mEclRec As Double, mIclRec As Double, mEncRec As Double, mEitRec As Double, mFctRec As Double, mMovRec As Double, mActivRec As Double
    Public strFile As String
    Public cb As Integer, db As Integer, mGridFactor As Double = 21.47, mRowHeight As Double = 21.0
    Public rc As Short, mGridActive As Boolean, NumRows As Integer, xNumRows As Integer, mSeq As Integer, mSeqP As String
    Public mLigaConsulta As Boolean = True
    ''' <summary>
    ''' CDate(Nothing) yields the default Date (year 1, January 1, midnight), which serves as the
    ''' empty-date value. xNodate is the matching text form: slashes with spaces in place of the
    ''' day, month and year digits.
    ''' </summary>
    Public mSystemName As String = "LaserWin", mNodate As Date = CDate(Nothing), xNodate As String = "  /  /    ", mEscEcu As Double = 200.482, mCopyright As String = "Copyright Beldavel, Lda. 2012", mVersion As String = ""

    Public mPath1 As String, mPath2 As String, mPath3 As String, mPath4 As String, mPath5 As String, mPath6 As String, mPath7 As String, mPath8 As String, mPath9 As String, mTempFolder As String, mPathPCF As String

    Public mDirectory As String
    Public mExchangeFolder As Object

    Public mPointer As Double, mPointer1 As Double
    Public mLang As String, mCompany As String, mContrib As String, mCapital As Double, mRegisto As String
    Public TotRec As Double           ' Usada em Verifica
    Public mAccum As Double, mFicheiro As String
    Public mBobId As String

    Public mDesctGlobal As Double, mDownTp As String, mDown As Double
    Public mTotDesct1 As Double, mTotDesct2 As Double

    ''' <summary>
    ''' Exit_Query trims this value and compares it with the form codes. Its empty default therefore
    ''' matches no code, and no form is disposed.
    ''' </summary>
    Public mLast As Object = ""

    ''' <summary>
    ''' Each of these Object fields holds a table path string once xSetPath has run. Until then they
    ''' are Nothing, so opening a table through one of them before that call has no path to use.
    ''' </summary>
    Public fPCFDIR As Object
    Public fPCFOPE As Object     ' Operators
    Public fPCFOPP As Object     ' Operators Profiles
    Public fPCFLOG As Object     ' Operators Log
    Public fPCFTER As Object     ' Operators log terminals
    Public fPCFCNF As Object     ' C?digos Postais
    Public fPCFCNF2 As Object
    Public fPCFVEN As Object     ' Vendedores
    Public fPCFGRP As Object     ' Grupos de Clientes/Produtos
    Public fPCFMET As Object     ' Meios de Pagamento
    ''' <summary>
    ''' Built from mPath1 in xSetPath, like most business tables. fPCFEMP and fPCFAGE, further down,
    ''' use other folders.
    ''' </summary>
    Public fNORVALIA As Object     ' Clientes (Fornecedores)
    Public fPCFPRO As Object     ' Produtos
    Public fPCFECO As Object     ' Edi??o de Pre?os (?)
    Public fPCFFOR As Object     ' Fornecedores de Produtos
    Public fPCFECL As Object     ' Estatisticas de Clientes
    Public fPCFICL As Object     ' Estat?sticas Meses
    Public fPCFEIT As Object     ' Estat?sticas de Itens
    Public fPCFRFA As Object     ' Refer?ncias de Fornecedores
    Public fPCFFCT As Object     ' Facturas
    Public fPCFENT As Object     ' Notas de Cr?dito
    Public fPCFREC As Object     ' Recibos
    Public fPCFPAY As Object     ' Pagamentos
    Public fPCFPAG As Object     ' Pagamentos/Facturas
    Public fPCFPFO As Object     ' Pagamentos/Fornecedores (Notas de Cr?dito)
    Public fPCFPLE As Object     ' Pagamentos/Letras
    Public fPCFPOT As Object     ' Pagamentos por Conta
    Public fPCFENC As Object     ' Encomendas
    Public fPCFBOB As Object     ' Botes (Bobines)
    Public fPCFORC As Object     ' Ordens de Cria??o
    Public fPCFMOV As Object     ' Movimentos
    Public fPCFMEM As Object     ' Mem?rias de Cliente
    Public fPCFCOR As Object     ' Cores
    Public fPCFLET As Object     ' Letras
    Public fPCFLCL As Object     ' Activ Letras
    Public fPCFFAM As Object     ' Fam?lias
    Public fPCFARM As Object     ' Armaz?ns
    Public fPCFCUR As Object     ' Tabela Cambial
    Public fPCFINV As Object     ' N?meros de Invent?rio
    Public fPCFITE As Object     ' Itens de Factura
    Public fPCFDES As Object
    Public fPCFREG As Object
    Public fPCFTIP As Object
    Public fPCFCMB As Object
    Public fPCFBAN As Object
    Public fPCFDPT As Object
    Public fPCFPED As Object     ' Pedidos de Transfer?ncia
    Public fPCFPSB As Object
    Public fPCFPSP As Object
    Public fPCFPSO As Object
    Public fPCFDOC As Object     ' Acompanhamento de Or?amentos/Obras
    Public fPCFNTF As Object     ' Notifica??es
    Public fPCFPNE As Object     ' Pedidos n?o enviados
    Public fPCFSTA As Object     ' Status de Or?amento/Obra
    Public fPCFXPP As Object     ' Tabela de Pre?os p/Produto
    Public FPCFXPC As Object     ' Tabela de Pre?os p/Classes de Clientes
    Public fPCFALT As Object     ' Altera??o de Tabelas
    Public fPCFMKT As Object
    Public fPCFRPG As Object     ' Bot?es de Pagamento
    Public fPCFTRA As Object     ' Fornecedores de Artigos (TRAnscrever)
    Public fPCFTRI As Object     ' Fornecedores de Artigos (TRAnscrever)
    Public fPCFTRF As Object     ' Transfer?ncias de/para fornecedores
    Public fPCFTRS As Object     ' Subprodutos ligados a fornecedores
    Public fPCFMBO As Object     ' Movimentos dos Botes
    Public fPCFCHA As Object     ' Estat?sicas Mensais de Produtos
    Public fPCFEDP As Object     ' Editor de Produtos PRS (Pre?os de Servi?os)
    Public fPCFEDI As Object     ' Editor de Produtos PRS (Pre?os de Servi?os)
    Public fPCFCBA As Object     ' Pre?o de Produtos para Clientes
    Public fPCFCLA As Object     ' Pre?o de Classes de Clientes
    Public fPCFPLF As Object     ' Plafonds por Fornecedor
    Public fPCFPLX As Object     ' Plafonds por Fornecedor/EN2 (Hist?rico)
    Public fPCFSER As Object     ' S?ries
    Public fPCFPRS As Object     ' Produtos (Servi?os)
    Public fPCFORX As Object     ' Ordens de Compra Madre
    Public fPCFACT As Object     ' Actividade das Letras (Digita??o)
    Public fPCFACI As Object     ' Actividade das Letras (Visualiza??o Hist?rica)
    Public fPCFOBR As Object     ' Obras
    Public fPCFOBI As Object
    Public fPCFOBC As Object
    Public fPCFMED As Object
    Public fPCFMDI As Object
    Public fPCFTAB As Object
    Public fPCFBON As Object     ' Notas de D?bito Emitidas
    Public fPCFMSG As Object     ' Mensagens E-mail
    Public fPCFHRS As Object     ' Tarefas Scheduladas
    Public fPCF999 As Object
    Public fPCFCAP As Object     ' Capaz Bobines
    Public fPCFTCA As Object     ' Tipos de Caixas
    Public fPCFHBO As Object     ' Hist?rico de Botes
    Public fPCFDEV As Object
    Public fPCFDCT As Object
    Public fPCFLOK As Object
    Public fPSIPRO As Object
    Public fPSIENC As Object
    Public fPSILBL As Object
    Public fPSIBAR As Object
    Public fPSIDEV As Object
    Public fPSIINV As Object

    ''' <summary>
    ''' Set from mPath6 rather than mPath1, so the company table can live apart from the business
    ''' data.
    ''' </summary>
    Public fPCFEMP As Object     ' Empresas (Na Directoria dos Dados)
    Public fPCFFLU As Object

    ''' <summary>
    ''' mOper becomes part of the agenda file name in xSetPath, so it must be set before that call.
    ''' Changing the operator means calling xSetPath again.
    ''' </summary>
    Public mOper As String, mOperID As String, mOperName As String, mOperPass As String, mOperType As String, mOperEmailAddr As String, mOperSMTPServer As String, mOperSMTPUser As String, mOperSMTPPass As String, mOperSMTPPort As Integer, mOperSMTPTimeOut As Integer

    Public mAttachFileName As String, mAttachName As String

    Public mFileid As String, mUseind As String, mAlias As String, mMthClo As String, mForClo As String, mCor As Object

    Public mQtyActual As Double
    Public mPedNum As String
    Public mNivel As String

    Public mMov As Integer, mIcl As Integer, mPse As Integer, mPed As Integer, mTmp As Integer

    ''' <summary>
    ''' fPCFCAM and fPCFCAI point under mPath1. fPCFAGE is set to an XML file name under mPath2 that
    ''' embeds mOper.
    ''' </summary>
    Public fPCFCAM As Object
    Public fPCFCAI As Object
    Public fPCFAGE As Object

    Public mBob As Object
    Public mTotTransf As Double
    Public mGRNum As String

    Public fPCFSMS As Object

    ''' <summary>
    ''' Unlike mSAFTVersion, which starts as Nothing, the three fields after it start as empty
    ''' strings, so they can be concatenated or compared straight away.
    ''' </summary>
    Public mSAFTVersion As String
    Public mSAFTFile As String = ""
    Public mSAFT_ProgramFolder As String = ""
    Public mSchemaFile As String = ""

    ' 28/01/2023 Inicio
    Public W_STRING_REG As Object = ""
    ''' <summary>
    ''' These hash and register fields are Objects that start as empty strings, not Nothing. Code
    ''' that reads them before assigning them gets "".
    ''' </summary>
    Public W_HASH_REG As Object = ""
    Public M_HASH_STR As Object = ""
    Public M_HASH_CODE As Object = ""
    Public W_PREV_HASH As Object = ""
    Public mATCode As String = ""
    Public mBmpFile As String = ""
    ' 28/01/2023 Fim

    ' 15-01-2024
    Public opMaster As String
    ''' <summary>
    ''' These op flags are Strings with no initial value, so each is Nothing until set. A test
    ''' against a specific text value fails until then.
    ''' </summary>
    Public opCobra As String
    Public opPag As String
    Public opPrint As String
    Public opRent As String
    Public opCre As String
    Public opCli As String
    Public opFor As String
    Public opPro As String
    Public opGestBob As String
    Public opStocksNegativos As String
    Public opVendasAbaixoPVM As String
    Public opViewCC_e_Info As String
    Public opGestDescontos As String
    Public opControloEncomendas As String
    Public opOperLim As String
    Public opRecalc As String
    Public opParame As String
    Public opUtil As String
    Public opOpers As String
    Public opBloqMes As String
    Public opManutPrc As String
    Public opInvent As String
    Public opTransfCont As String
    Public opFactAuto As String
    ' FIM 15-01-2024

    Public Function Exit_Query()
        ' This closes Apollo's open tables before the question is shown, so they are closed
        ' whether the user answers Yes or No.
        Apollo.ApolloAPI.sx_CloseAll()
        Dim i As MsgBoxStyle, mLastForm As Object
        ' The two flags are added to combine them: YesNo (4) plus Question (32) gives 36, which
        ' shows Yes/No buttons with a question icon.
        i = MsgBoxStyle.YesNo + MsgBoxStyle.Question
        ' The prompt comes from xLang, so its language follows mLang. Only a Yes answer leads to
        ' disposing a form and ending the process.
        If MsgBox(xLang("Tem a certeza que quer sair do Lasernet?", "Are you sure you want to quit Lasernet?", "Tienes la certeza que quires salir de Lasernet?", "Voulez vous quiter Lasernet?"), i, "Lasernet") = MsgBoxResult.Yes Then
            ' mLast is copied and trimmed before comparison, so a padded code such as "180 " still
            ' matches "180". Codes not listed dispose nothing.
            mLastForm = mLast
            ' Vamos fechar janelas abertas, para n?o haver
            ' Problema do Lock anterior
            If Trim(mLastForm) = "180" Then : F180.Dispose()
            ElseIf Trim(mLastForm) = "L80" Then : FL80.Dispose()
            ElseIf Trim(mLastForm) = "K80" Then : FK80.Dispose()
            ElseIf Trim(mLastForm) = "580" Then : F580.Dispose()
            ElseIf Trim(mLastForm) = "590" Then : F590.Dispose()
            ElseIf Trim(mLastForm) = "280" Then : F280.Dispose()
            ElseIf Trim(mLastForm) = "F80" Then : FF80.Dispose()
            ElseIf Trim(mLastForm) = "780" Then : F780.Dispose()
            ElseIf Trim(mLastForm) = "770" Then : F770.Dispose()
            ElseIf Trim(mLastForm) = "S80" Then : FS80.Dispose()
            ElseIf Trim(mLastForm) = "OPE" Then : FOPE.Dispose()
            ElseIf Trim(mLastForm) = "LOG" Then : FLOG.Dispose()
            ElseIf Trim(mLastForm) = "MNU" Then : FMNU.Dispose()
            ElseIf Trim(mLastForm) = "INV" Then : FIVL.Dispose()
            End If
            End
            Application.Exit()
        End If
    End Function

    ''' <summary>
    ''' Returns the argument for the language code in mLang. For example, with mLang "e",
    ''' xLang("Sim", "Yes", "Sí", "Oui") returns "Yes". The match is case-sensitive: "E" or any
    ''' other value matches no Case, and the function returns Nothing. The Object arguments are
    ''' converted to String on return.
    ''' </summary>
    Public Function xLang(ByVal port As Object, ByVal eng As Object, ByVal spa As Object, ByVal fre As Object) As String
        Select Case mLang
            Case "p" : xLang = port
            Case "e" : xLang = eng
            Case "s" : xLang = spa
            Case "f" : xLang = fre
        End Select
    End Function

    ''' <summary>
    ''' Shared key handler. x is compared against key codes.
    ''' </summary>
    Public Sub xSetKey(ByVal x As Object)
        ' x is an Object compared against Keys values. Any key code not listed falls through every
        ' Case and does nothing.
        Select Case x
            Case Keys.Up
                ' "+{TAB}" sends Shift+Tab, moving focus to the previous control. Down sends a
                ' plain Tab to move forward.
                SendKeys.Send("+{TAB}")
            Case Keys.Down
                SendKeys.Send("{TAB}")
            ' These keys match this empty Case on purpose: they do nothing, and they stop here
            ' instead of reaching a later Case.
            Case Keys.Escape, Keys.Home, Keys.End, Keys.Help
            Case Keys.F5
                Dim frmCli As New NORVALIA
                ' ShowDialog is modal, so xSetKey does not return until the customer window is
                ' closed. The same holds for F6 and F7.
                frmCli.ShowDialog()
            Case Keys.F6
                Dim frmFor As New PCFFOR
                frmFor.ShowDialog()
            Case Keys.F7
                Dim frmProLista As New PCFPRO_Lista
                frmProLista.ShowDialog()
            ' Print Screen is caught but has no action.
            Case Keys.Snapshot
        End Select
    End Sub

    ''' <summary>
    ''' Builds every table path by plain concatenation with no separator added, so each mPath value
    ''' must already end with a directory separator. For example, mPath1 "dados\" gives fNORVALIA
    ''' "dados\NORVALIA". mPath1, mPath2, mPath3, mPath6 and mOper must be set before the call.
    ''' Calling it again after any of them changes rebuilds every path. Operator tables come from
    ''' mPath3, business data from mPath1, the company table from mPath6 and the agenda file from
    ''' mPath2.
    ''' </summary>
    Public Sub xSetPath()
        fPCFOPE = mPath3 & "PCFOPE"
        fPCFOPP = mPath3 & "PCFOPP"
        fPCFLOG = mPath3 & "PCFLOG"
        fPCFTER = mPath3 & "PCFTER"
        fPCFDCT = mPath3 & "PCFDCT"
        fPCFLOK = mPath3 & "PCFLOK"
        fPCFCNF = mPath1 & "PCFCNF"
        fPCFCNF2 = mPath1 & "PCFCNF2"
        fPCFECL = mPath1 & "PCFECL"
        fPCFICL = mPath1 & "PCFICL"
        fNORVALIA = mPath1 & "NORVALIA"
        fPCFFOR = mPath1 & "PCFFOR"
        fPCFPRO = mPath1 & "PCFPRO"
        fPCFECO = mPath1 & "PCFECO"
        fPCFVEN = mPath1 & "PCFVEN"
        fPCFGRP = mPath1 & "PCFGRP"
        fPCFMET = mPath1 & "PCFMET"
        fPCFRFA = mPath1 & "PCFRFA"
        fPCFDES = mPath1 & "PCFDES"
        fPCFREG = mPath1 & "PCFREG"
        fPCFTIP = mPath1 & "PCFTIP"
        fPCFCMB = mPath1 & "PCFCMB"
        fPCFBAN = mPath1 & "PCFBAN"
        fPCFFAM = mPath1 & "PCFFAM"
        fPCFARM = mPath1 & "PCFARM"
        fPCFDPT = mPath1 & "PCFDPT"
        fPCFCUR = mPath1 & "PCFCUR"
        fPCFREC = mPath1 & "PCFREC"
        fPCFLET = mPath1 & "PCFLET"
        fPCFLCL = mPath1 & "PCFLCL"
        fPCFPAY = mPath1 & "PCFPAY"
        fPCFPAG = mPath1 & "PCFPAG"
        fPCFPFO = mPath1 & "PCFPFO"
        fPCFPLE = mPath1 & "PCFPLE"
        fPCFPOT = mPath1 & "PCFPOT"
        fPCFENC = mPath1 & "PCFENC"
        fPCFEIT = mPath1 & "PCFEIT"
        fPCFFCT = mPath1 & "PCFFCT"
        fPCFENT = mPath1 & "PCFENT"
        fPCFMOV = mPath1 & "PCFMOV"
        fPCFBOB = mPath1 & "PCFBOB"
        fPCFCOR = mPath1 & "PCFCOR"
        fPCFINV = mPath1 & "PCFINV"
        fPCFORC = mPath1 & "PCFORC"
        fPCFITE = mPath1 & "PCFITE"
        fPCFMEM = mPath1 & "PCFMEM"
        fPCFPED = mPath1 & "PCFPED"
        fPCFPSB = mPath1 & "PCFPSB"
        fPCFPSP = mPath1 & "PCFPSP"
        fPCFPSO = mPath1 & "PCFPSO"
        fPCFDOC = mPath1 & "PCFDOC"
        fPCFNTF = mPath1 & "PCFNTF"
        fPCFPNE = mPath1 & "PCFPNE"
        fPCFSTA = mPath1 & "PCFSTA"
        fPCFXPP = mPath1 & "PCFXPP"
        FPCFXPC = mPath1 & "PCFXPC"
        fPCFALT = mPath1 & "PCFALT"
        ' The same value is assigned to fPCFDPT as a few lines earlier, so that field ends with
        ' the mPath1 path either way.
        fPCFDPT = mPath1 & "PCFDPT"
        fPCFMKT = mPath1 & "PCFMKT"
        fPCFRPG = mPath1 & "PCFRPG"
        fPCFTRA = mPath1 & "PCFTRA"
        fPCFTRI = mPath1 & "PCFTRI"
        fPCFTRF = mPath1 & "PCFTRF"
        fPCFTRS = mPath1 & "PCFTRS"
        fPCFMBO = mPath1 & "PCFMBO"
        fPCFCHA = mPath1 & "PCFCHA"
        fPCFEDP = mPath1 & "PCFEDP"
        fPCFEDI = mPath1 & "PCFEDI"
        fPCFCBA = mPath1 & "PCFCBA"
        fPCFCLA = mPath1 & "PCFCLA"
        fPCFPLF = mPath1 & "PCFPLF"
        fPCFPLX = mPath1 & "PCFPLX"
        fPCFSER = mPath1 & "PCFSER"
        fPCFPRS = mPath1 & "PCFPRS"
        fPCFORX = mPath1 & "PCFORX"
        fPCFACT = mPath1 & "PCFACT"
        fPCFACI = mPath1 & "PCFACI"
        fPCFOBR = mPath1 & "PCFOBR"
        fPCFOBI = mPath1 & "PCFOBI"
        fPCFOBC = mPath1 & "PCFOBC"
        fPCFMED = mPath1 & "PCFMED"
        fPCFMDI = mPath1 & "PCFMDI"
        fPCFTAB = mPath1 & "PCFTAB"
        fPCFBON = mPath1 & "PCFBON"
        fPCFMSG = mPath1 & "PCFMSG"
        fPCFHRS = mPath1 & "PCFHRS"
        fPCF999 = mPath1 & "PCF999"
        fPCFFLU = mPath1 & "PCFFLU"
        fPCFCAP = mPath1 & "PCFCAP"
        fPCFTCA = mPath1 & "PCFTCA"
        fPCFHBO = mPath1 & "PCFHBO"
        fPCFDEV = mPath1 & "PCFDEV"
        fPCFCAM = mPath1 & "PCFCAM"
        fPCFCAI = mPath1 & "PCFCAI"
        fPCFSMS = mPath1 & "PCFSMS"
        ' The PSI tables follow the same rule as the PCF ones, each being the mPath1 folder
        ' followed by its table name.
        fPSIPRO = mPath1 & "PSIPRO"
        fPSIENC = mPath1 & "PSIENC"
        fPSILBL = mPath1 & "PSILBL"
        fPSIBAR = mPath1 & "PSIBAR"
        fPSIDEV = mPath1 & "PSIDEV"
        fPSIINV = mPath1 & "PSIINV"
        fPCFEMP = mPath6 & "PCFEMP"
        ' The agenda path embeds the operator between a fixed "F" and "AGE.XML". For example,
        ' mPath2 "ag\" with mOper "7" gives "ag\F7AGE.XML". An operator change needs this Sub to
        ' run again.
        fPCFAGE = mPath2 & "F" & mOper & "AGE.XML"
    End Sub

End Module
