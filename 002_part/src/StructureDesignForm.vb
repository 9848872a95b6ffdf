' Holds the state of the structure-design form as private fields, while the designer half of the
' class supplies its controls, dialogs and charts. The fields fall into groups: the finite-element
' model with its readiness flag, named data tables, language and message text, material constants,
' and load components. Further groups hold chart point lists and the contour and deformability
' data of composite sections. Apart from the two fields given initial values, each reference field
' starts as Nothing, each Double as zero and each Boolean as False until other members assign
' them.
Imports BriefFiniteElementNet
Imports Extensions
Imports OoModel
Imports ZedGraph

Public Class StructureDesignForm

    Private _structureModel As modelOut 'modello di strutture di CS (Brief-fem)
    Private _isModelReady As Boolean 'flag che indica se il modello è "pronto" ad essere calcolato
    ''' <summary>
    ''' Keyed by name and Nothing until a dictionary is assigned, so any lookup made before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Private _tables As Dictionary(Of String, DataTable)

    ''' <summary>
    ''' Public, unlike the other fields, so code outside the form can read or change it directly.
    ''' </summary>
    Public _isModified As Boolean
    Private _currentPage As String 'Variabile che tiene traccia della pagina attuale e della scelta

    'variabili lingua e messaggi
    Private _messageText As String
    Private _language As String 'Variabile che si occupa della selezione della lingua in questa o nelle altre maschere
    ''' <summary>
    ''' Uses the Windows Forms file-dialog filter syntax, with the description and the pattern
    ''' separated by a pipe, so a dialog given this filter lists only .png files.
    ''' </summary>
    Private _imageFilter As String = "Image files (*.png)|*.png" 'credo sia dichiarata solo per poter salvare i grafici
    Private _isPrinting As Boolean 'flag che serve a gestire le esigenze di stampa del grafico

    Private _steelElasticModulus As Double 'memorizza il valore del modulo elastico del ferro (usato nell'inserimento delle sezioni-> per selezione codifica numero con cui esse vengono salvate)
    Private _brickMortarInterface As Double 'memorizza il valore dell'interfaccia mattone malta
    Private _brickBrickInterface As Double 'memorizza il valore dell'interfaccia mattone mattone
    Private _poissonRatio As Double 'memorizza il valore del coefficiente di Poisson dei materiali

    Private _exposureClass As Double 'memorizza la classe di esposizione scelta
    Private _isCommercialName As Boolean 'flag che indica se l'utente ha scelto una denominazione da commerciale
    Private _auxValue1 As Double
    Private _auxValue2 As Double
    Private _auxValue3 As Double
    Private _memberInput As ModelData.MemberInputData
    Private _isColumnModel As Boolean 'flag che dice ne modello a colonna (true) o modello a portali (false)
    Private _q1 As Double 'Q1= carico uniformemente distribuito permanente (1 componente dello sforzo di taglio)
    Private _q2 As Double 'Q2= carico uniformemente distribuito variabile (2 componente dello sforzo di taglio)
    Private _permanentLoad As Double 'carico uniformemente distribuito permanente
    Private _screedAndSuspendedLoad As Double 'variabile che ingloba sia quella dei sottofondi sia quelli delle masse sospese
    Private _nonStructuralLoad As Double 'carico non strutturale permanente (totale)
    Private _auxText As String
    Private _currentInputRow As Integer 'variabile che memorizza il numero dell'arma sulla quale si effettuano gli input in tabella (modalità automatica per facilitare l'input dalla tabella)


    ''' <summary>
    ''' Stores TabPage objects by string key, so a page taken out of a TabControl is still held and
    ''' can be added back later.
    ''' </summary>
    Private _disabledTabs As Dictionary(Of String, TabPage) 'memorizza le varie "tabPage" che vengono disabilitate nella modalità nuova sezione
    ''' <summary>
    ''' These eight ZedGraph lists start as Nothing, so each must be created before points are added
    ''' to it or a curve is built from it.
    ''' </summary>
    Private _pointList1 As PointPairList
    Private _pointList2 As PointPairList
    Private _pointList3 As PointPairList
    Private _pointList4 As PointPairList
    Private _pointList5 As PointPairList
    Private _pointList6 As PointPairList
    Private _pointList7 As PointPairList
    Private _pointList8 As PointPairList
    Private _auxValue4 As Double
    Private _auxValue5 As Double
    Private _auxValue6 As Double
    Private _auxValue7 As Double
    Private _auxValue8 As Double
    Private _sectionResponses As List(Of ModelData.SectionResponse) 'mantiene in memoria la lista dei piani per l'analisi generica con sezioni rettangolari
    Private _coefficientB As Double 'mantiene in memoria il valore del coefficiente B calcolato (serve a settare in modo ottimale i predittori di armatura e camp in verifica)
    ''' <summary>
    ''' Read together with _contourY, entry i of each list gives one vertex, so adding or removing a
    ''' point has to touch both lists at the same index.
    ''' </summary>
    Private _contourX As List(Of Double) 'Mantiene in memoria la lista delle coordinate X dei contorni delle sezioni composite
    Private _contourY As List(Of Double) 'Mantiene in memoria la lista delle coordinate Y dei contorni delle sezioni composite
    Private _currentRow As DataRow
    Private _deformabilities As Dictionary(Of String, Double) 'contiene le deformabilità ottenute come input in macro discretizzazione
    Private _copyGraph As ZedGraphControl 'usato per copiare il grafico (Mv)
    ''' <summary>
    ''' Set explicitly to False, the same as the Boolean default, so the form starts with no popup
    ''' rejection recorded.
    ''' </summary>
    Private _popupRejected As Boolean = False 'flag che viene settato (se l'utente lo richiede) dopo un reject della popupForm

End Class
