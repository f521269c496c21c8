' Module-level shared state: every Public field here is visible program-wide without
' qualification, and its value persists for the life of the process. It holds file and folder
' paths, open-mode constants, culture-derived formatting values, hash strings, and running amounts
' and totals as Doubles. Fields with initialisers start as empty strings, "0", 1900 dates or fixed
' integers; the rest start at their type defaults.
Imports System.Globalization

Module SAFT2

    Public mEnvironment As String = ""
    Public SDEFOX As Integer = 2
    ''' <summary>
    ''' Open modes use distinct integers: read-write 0, read-only 1, exclusive 2; SDEFOX also holds
    ''' 2.
    ''' </summary>
    Public OPEN_EXCLUSIVE As Integer = 2
    Public OPEN_READONLY As Integer = 1
    Public OPEN_READWRITE As Integer = 0
    Public fPCFCNF As String = ""
    Public fPCFCNF2 As String = ""
    Public fNORVALIA As String = ""
    Public fPCFFOR As String = ""
    Public fPCFPRO As String = ""
    Public fPCFFCT As String = ""
    Public fPCFMOV As String = ""
    Public fPCF999 As String = ""
    Public fPCFREC As String = ""
    Public fPCFRPG As String = ""
    Public fPCFORC As String = ""
    Public fPCFITE As String = ""
    Public fPCFECL As String = ""
    Public fPCFICL As String = ""
    Public mBits As String = ""
    Public mPath1 As String = ""
    Public mPath9 As String = ""
    Public mTempFolder As String = ""
    Public mTipodeCalculo As String = ""
    ''' <summary>
    ''' Formats 1 January 1900 as a current-culture short date and parses it back, giving that date
    ''' at midnight.
    ''' </summary>
    Public mNodate As Date = CDate(New Date(1900, 1, 1).ToShortDateString)
    ''' <summary>
    ''' Ten characters: blank day and month positions, slashes, then four blank year positions.
    ''' </summary>
    Public xNodate As String = "  /  /    "
    Public mEcoProd As String = ""
    Public M_HASH_CODE As String = ""
    Public M_HASH_STR As String = ""
    Public W_PREV_HASH As String = ""
    ''' <summary>
    ''' Read once at module initialisation, e.g. "," under pt-PT or "." under en-US; later culture
    ''' changes are not reflected.
    ''' </summary>
    Public mDecSym As String = NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
    Public mStop As Boolean = False

    ''' <summary>
    ''' Module-level, so one shared counter whose value carries over between uses.
    ''' </summary>
    Public i As Integer = 0

    Public mSAFTFile As String = ""
    Public mSAFT_ProgramFolder As String = ""
    Public mSchemaFile As String = ""
    Public mPrgFolder As String = ""
    Public mInvFile As String = ""
    Public lCancel As Boolean = False
    Public fPCFINV As String = ""

    Public mRalneDor As Boolean
    ''' <summary>
    ''' Declared without initialisers, so these start as Nothing rather than "".
    ''' </summary>
    Public mStartDate, mEndDate, mSystem As String
    Public mLiq As Double
    Public mDesctAmt, mIvaAmt, mValSemIva, mValComIva As Double
    ''' <summary>
    ''' Starts as the string "0", not empty.
    ''' </summary>
    Public mResult As String = "0"
    Public mDec As Integer

    Public mGross, mDesctGlobal, mUnitAfterDiscount As Double
    Public mDownTp As String
    Public mDown As Double
    Public mProduct As String
    Public mNumber As String
    Public mTotGross, mTotDesct1, mTotDesct2, mTotLiq, mTotIva As Double
    Public mSAFTVersion As String

    Public mAccumDescontoDeLinha1, mAccumDescontoGlobal1, mDescontoDeLinha, mDescontoGlobal As Double

    Public mAno As String
    Public mSuccess As Boolean
    Public mXmlVal As String
    Public mUContrib As String
    Public mDate As String
    Public mDocTp As String

    Public mAnuladoSemLinhas As Boolean

    Public mOurAddr As String
    Public mOurCity As String
    Public mOurPostal As String
    Public mPhone1 As String
    Public mPhone2 As String

    Public mL2000Version As String

    Public mMovTotal As Double


End Module
