' Models reference tables from the codes as generic grids, with rows of type Rty, columns of type
' Cty and Double values, and gives each side of the grid its own extrapolation rule. The module
' keeps a public list of such tables plus four private instances. tabelleEnum names the available
' tables.
Imports Verification.Material
Imports System.Math
Imports Verification.Tabelle.interpMode

'''<summary>
'''tabelle generali di riferimento normativo
'''</summary>
Public Module Tabelle

#Region "Punti principali definizione dei metodi di interpolazione/estrapolazione"

    ''' <summary> 
    ''' modalità interpolazione estrapolazione tabelle
    ''' </summary>
    Public Enum interpMode
        ''' <summary>
        ''' By declaration order these are noextrapolate = 0, constextrap = 1 and linextrap = 2.
        ''' </summary>
        noextrapolate
        constextrap
        linextrap
    End Enum

    ''' <summary> 
    ''' insieme dei tipi di bordo
    ''' </summary>
    Public Structure borders
        ''' <summary>
        ''' ReadOnly fields can be assigned only in a constructor, so a default borders value has
        ''' all four sides at noextrapolate.
        ''' </summary>
        Public ReadOnly t As interpMode
        Public ReadOnly r As interpMode
        Public ReadOnly b As interpMode
        Public ReadOnly l As interpMode
    End Structure

    ''' <summary>
    ''' values is a list of rows of Double that lines up with rows and columns. Every field is
    ''' ReadOnly and can be set only in a constructor, but the lists themselves still accept changes
    ''' through their own methods.
    ''' </summary>
    Public Class TabellaNorma(Of Rty, Cty)
        ''' <summary>
        ''' insieme delle righe (ordinate)
        ''' </summary>
        Public ReadOnly rows As List(Of Rty)
        ''' <summary>
        ''' insieme delle colonne (ascisse)
        ''' </summary>
        Public ReadOnly columns As List(Of Cty)
        ''' <summary>
        ''' valori interni della tabella
        ''' </summary>
        Public ReadOnly values As List(Of List(Of Double))
        ''' <summary>
        ''' modalità estrapolazione lato up
        ''' </summary>
        Public ReadOnly t As interpMode
        ''' <summary>
        ''' modalità estrapolazione lato dx
        ''' </summary>
        Public ReadOnly r As interpMode
        ''' <summary>
        ''' modalità estrapolazione lato dn
        ''' </summary>
        Public ReadOnly b As interpMode
        ''' <summary>
        ''' modalità estrapolazione lato sx
        ''' </summary>
        Public ReadOnly l As interpMode

    End Class

#End Region

    ''' <summary>
    ''' Tabelle normative di interesse generale
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum tabelleEnum
        ''' <summary>
        ''' Numbering starts at 1, so the members are 1 to 4. A default tabelleEnum variable holds
        ''' 0, which matches none of them.
        ''' </summary>
        ntc08cracking1 = 1
        ntc08cracking2
        ntc18Fmuratura
        EC2cracking1
    End Enum

    ''' <summary>
    ''' tabs is Nothing until a list is assigned.
    ''' </summary>
    Public tabs As List(Of TabellaNorma(Of Double, Double))

    ''' <summary>
    ''' A Dim at module level is Private, so tab1 to tab4 are visible only inside this module.
    ''' </summary>
    Dim tab1 As TabellaNorma(Of Double, Double)
    Dim tab2 As TabellaNorma(Of Double, Double)
    Dim tab3 As TabellaNorma(Of Double, Double)
    Dim tab4 As TabellaNorma(Of Double, Double)


End Module
