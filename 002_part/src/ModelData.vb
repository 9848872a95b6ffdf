''' <summary>
''' Declares a serializable data model in which MemberInputData gathers the inputs, two lists of
''' JointCheckData (spans and irrSpans) and three SectionResponse results, so serializing one
''' MemberInputData carries all of them. Two enums name seismic and zone cases. Module-level arrays
''' and Language hold names visible across the project. Every class here is fields only, so callers
''' fill and read them.
''' </summary>
Public Module ModelData

    ''' <summary>
    ''' Marked Serializable so the runtime serializer can write every field; the Integers, Doubles
    ''' and Double arrays here are themselves serializable.
    ''' </summary>
    <Serializable>
    Public Class SectionResponse
        Public camp As Integer
        ''' <summary>
        ''' In VB a comma list with one As clause gives each name that type, so all three are
        ''' Integer.
        ''' </summary>
        Public campMp, campMn, campV As Integer
        Public PositiveMomentRatio, NegativeMomentRatio, ShearRatio, TauRatio As Double
        Public PositiveMoment, NegativeMoment, Shear, Stress, TauDemand As Double
        Public MomentPositiveMean, MomentNegativeMean, ShearMean, TauMean As Double
        Public ResistantPositiveMoment, ResistantNegativeMoment, ResistantShear, ResistantTau As Double
        Public Span, SpanLengthPositive, SpanLengthNegative, SpanLengthShear As Double
        Public Sint As Double
        Public InertiaMoment As Double
        Public ElasticDepth, PlasticDepthPositive, PlasticDepthNegative As Double
        Public hutileV As Double
        Public CompressedWidth As Double
        Public NeutralAxisShearOne, NeutralAxisShearTwo As Double
        Public nOmog As Double
        Public epsClsMaxP, epsClsMaxN As Double
        ''' <summary>
        ''' Both strain arrays are Nothing until assigned, and their length is set by whatever code
        ''' fills them.
        ''' </summary>
        Public SteelStrainPositive() As Double
        Public SteelStrainNegative() As Double
        Public LowerReinforcement As Double
        Public LowerDepth As Double
        Public UpperReinforcement As Double
        Public UpperDepth As Double
        Public Btrav As Double
        Public SlabReinforcement As Double
        Public SlabDepth As Double
        Public passoCalc, passoCalcCorr As Double
        Public DesignCapacity As Double
        Public BondStress As Double
    End Class

    <Serializable>
    Public Class JointCheckData
        Public Lung As Double
        ''' <summary>
        ''' Two-dimensional array of PointF, whose coordinates are Single precision, not Double like
        ''' the surrounding fields.
        ''' </summary>
        Public bars(,) As System.Drawing.PointF
        Public enableEst As Boolean
        Public fasciaPienaI As Double
        Public EstimateI As Double
        Public fasciaPienaJ As Double
        Public EstimateJ As Double
        Public stSpacing As Double
        Public stDiam As Integer
        Public stNbars As Integer
        Public PressureThresholdFourI As Double
        Public PressureThresholdFourJ As Double
        Public PressureThresholdTwo As Double
        Public PressureThreshold As Double
        Public NconnTh As Double
        Public NconnTh4i As Double
        Public NconnTh4j As Double
        Public NconnTh2 As Double
        Public Nconn As Double
        Public Nconn4i As Double
        Public Nconn4j As Double
        Public Nconn2 As Double
        Public PressureFourI As Double
        Public PressureFourJ As Double
        Public PressureTwo As Double
        Public Pressure As Double
    End Class

    ''' <summary>
    ''' Serializing this class also serializes the JointCheckData lists and SectionResponse objects
    ''' it references, which works because both of those classes are marked Serializable too.
    ''' </summary>
    <Serializable>
    Public Class MemberInputData
        Public isDuctile As Boolean
        Public isRebElastic As Boolean
        Public Wpign As Double
        Public Halleg As Double
        Public Balleg As Double
        Public ConcreteUnitWeight As Double
        Public RebarUnitWeight As Double
        Public Psolaio As Double
        Public PsolIrr As Double
        Public Psoletta As Double
        Public Pmassetto As Double
        Public Psottofondo As Double
        Public Pperm As Double
        Public Qvar As Double
        Public theta As Double
        Public Icls As Integer
        Public clsClass As String
        Public ConcreteStrength As Double
        Public Ireb As Integer
        Public rebClass As String
        Public RebarStrength As Double
        Public Irinf As Integer
        Public lecaClass As String
        Public Iconn As Integer
        Public alleggerito As Boolean
        Public DefaultLoads() As Double
        Public Imassetto As Integer
        Public SPmassetto As Double
        Public Isottofondo As Integer
        Public SPsottofondo As Double
        Public Ivar As Integer
        Public bays As Integer

        Public SlabDepthI As Integer
        Public SlabDepthJ As Integer
        Public freeEnds() As Boolean
        Public fixedEnds() As Boolean
        ''' <summary>
        ''' Nothing until a list is created; irrSpans reuses the same JointCheckData type.
        ''' </summary>
        Public spans As List(Of JointCheckData)

        Public isIrrig As Boolean
        Public isIrrInSpessore As Boolean
        Public bIrrInSpessore As Double
        Public IrrigatedDefaultLoads() As Double
        Public irrSpans As List(Of JointCheckData)

        ''' <summary>
        ''' Three separate SectionResponse references, each Nothing until set; assigning one object
        ''' to two of them would make them share it.
        ''' </summary>
        Public PositiveResponse As SectionResponse
        Public SupportResponse As SectionResponse
        Public IntermediateResponse As SectionResponse

        Public PointCount As Integer
        Public lang As String
    End Class

    ''' <summary>
    ''' Members take implicit values counting from zero, so BeamTransverse is 2 here but 1 in
    ''' ZoneKind; converting between the two enums through their Integer value keeps NonSeismic but
    ''' maps every other member to a differently named one.
    ''' </summary>
    Public Enum SeismicKind
        NonSeismic
        Seismic
        BeamTransverse
        HorizontalTransverse
        InclinedTransverse
    End Enum

    Public Enum ZoneKind
        NonSeismic
        BeamTransverse
        HorizontalTransverse
        InclinedTransverse
    End Enum

    ''' <summary>
    ''' Module-level arrays are Nothing until assigned, and nothing in this module fills them.
    ''' </summary>
    Public ConcreteClassNames() As String
    Public RebarClassNames() As String
    Public LightweightClassNames() As String
    Public SpanKindNames() As String
    Public IrrigationNames() As String
    Public Language As String

End Module
