' Holds the selector for the Eurocode fire curves and for the temperature-dependent properties of
' concrete, reinforcement, steel and aluminium alloys, together with module-level storage for one
' numeric table. The table is kept as a two-dimensional Double array, a loaded flag and a sorted
' index from a Double key to an Integer. The three public lists are shared state that any code in
' the namespace can reach without qualification, and they are Nothing until something assigns
' them.
Imports Verification.ResistenzaAlFuoco.CSFcodes
Imports System.Drawing
Imports Verification.Tabelle.tabelleEnum

Public Module functions
#Region "Normativa"
    ''' <summary>
    ''' Members have no explicit values, so they number from 0 in declaration order, from
    ''' EC1_Std_Fire_Curve = 0 to EC9_1_2_AlloyE = 25. Inserting a member shifts the value of every
    ''' member after it, which matters wherever a curve is stored or compared as an integer.
    ''' </summary>
    Public Enum EC_FireCurves
        EC1_Std_Fire_Curve
        EC1_Ext_Fire_Curve
        EC1_Hyd_Fire_Curve
        EC2_1_2_RC_Conductivity     'EC2 par. 3.3.3, concrete thermal conductivity
        EC2_1_2_RC_SpecificHeat     'EC2 par. 3.3.3, concrete specific heat
        EC2_1_2_RC_TempDensity      'EC2 par. 3.3.2, reduction in normalweight concrete density with temperature
        EC2_1_2_RC_ComprStrVsT      'EC2 par. 3.2.4. tab. 3.1, reduction factor of fc, for siliceous aggregate
        EC2_1_2_RC_TensStrVsT       'EC2 par. 3.2.4. tab. 3.1, reduction factor of fct, for siliceous aggregate
        EC2_1_2_RC_EpsC1            'EC2 par. 3.2.7. tab. 3.1, reduction factor of ec1, for siliceous aggregate
        EC2_1_2_RC_EpsCu            'EC2 par. 3.2.7, ultimate strain of C50/60
        EC2_1_2_RC_FyRebar          'EC2 par. 3.2.4. figure 3.2, reduction factor of fyk for cold-worked steel ribbed wire
        EC2_1_2_RC_FparabRebar      'EC2 par. 3.2.7, reduction factor of modulus of elasticity for cold-worked steel ribbed wire
        EC2_1_2_RC_E_Rebar          'EC2 par. 3.2.7, reduction factor of modulus of elasticity for cold-worked steel ribbed wire
        EC2_1_2_RC_FyStrand_Aclass 'EC2 par. 3.2.4. figure 3.2, reduction factor of fyk^theta for hot-laminated or cold-worked class S and SU steel reinforcement
        EC2_1_2_RC_FparabStrand     'EC2 par. 3.2.7, reduction factor of modulus of elasticity for hot-laminated or cold-worked S and SU class steel reinforcement
        EC2_1_2_RC_E_Strand         'EC2 par. 3.2.7, reduction factor of modulus of elasticity for hot-laminated or cold-worked S and SU class steel reinforcement
        EC3_1_2_SteelConductivity   'EC3 par. 3.4.1, thermal conductivity of steel
        EC3_1_2_SteelSpecificHeat   'EC3 par. 3.4.1, thermal specific heat of steel
        EC3_1_2_SteelFy
        EC3_1_2_SteelFp
        EC3_1_2_SteelEmodule
        EC9_1_2_AlloyConductivityA  'EC9 par. 3.3.2.1 (4), coefficients for aluminum alloys (type A - annealate)
        EC9_1_2_AlloyConductivityB  'EC9 par. 3.3.2.1 (5), coefficients for aluminum alloys (type B - strain hardened)
        EC9_1_2_AlloySpecificHeat   'EC9 par. 3.3.2 (3), specific heat for aluminum alloys
        EC9_1_2_AlloyFy             'Fy,θ of aluminum alloys
        EC9_1_2_AlloyE              'E,θ of aluminum alloys
    End Enum
#End Region

    Private dataTable(,) As Double
    Private tableLoaded As Boolean
    ''' <summary>
    ''' SortedList keeps its keys in ascending order and rejects a duplicate key on Add, so each
    ''' Double key maps to exactly one Integer.
    ''' </summary>
    Private tableIndex As SortedList(Of Double, Integer)

    Public masterN As List(Of String)
    Public Mecc5x As List(Of Double)
    Public Mecc5y As List(Of Double)
End Module
