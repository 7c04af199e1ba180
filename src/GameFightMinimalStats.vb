' Holds a fighter's combat figures as plain public fields: life, shield, action and movement
' points, summon link, elemental resists and reductions with their pvp counterparts, dodge,
' tackle, reflection, invisibility, and received-damage percents. The full constructor copies its
' 43 arguments, in declaration order, into the same-named fields after the NetworkType base runs.
' No field is derived from another and none is range-checked, so every value reads back exactly as
' it was passed. The parameterless form leaves every field at 0 or False.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightMinimalStats
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Most parameters share the Integer or UInteger type, so swapping two neighbours, such as
    ''' earthElementResistPercent and waterElementResistPercent, still compiles; named arguments
    ''' guard against this.
    ''' </summary>
    Public Sub New(ByVal arg_lifePoints As UInteger, ByVal arg_maxLifePoints As UInteger, ByVal arg_baseMaxLifePoints As UInteger, ByVal arg_permanentDamagePercent As UInteger, ByVal arg_shieldPoints As UInteger, ByVal arg_actionPoints As Integer, ByVal arg_maxActionPoints As Integer, ByVal arg_movementPoints As Integer, ByVal arg_maxMovementPoints As Integer, ByVal arg_summoner As Double, ByVal arg_summoned As Boolean, ByVal arg_neutralElementResistPercent As Integer, ByVal arg_earthElementResistPercent As Integer, ByVal arg_waterElementResistPercent As Integer, ByVal arg_airElementResistPercent As Integer, ByVal arg_fireElementResistPercent As Integer, ByVal arg_neutralElementReduction As Integer, ByVal arg_earthElementReduction As Integer, ByVal arg_waterElementReduction As Integer, ByVal arg_airElementReduction As Integer, ByVal arg_fireElementReduction As Integer, ByVal arg_criticalDamageFixedResist As Integer, ByVal arg_addDamageFixedResist As Integer, ByVal arg_pvpNeutralElementResistPercent As Integer, ByVal arg_pvpEarthElementResistPercent As Integer, ByVal arg_pvpWaterElementResistPercent As Integer, ByVal arg_pvpAirElementResistPercent As Integer, ByVal arg_pvpFireElementResistPercent As Integer, ByVal arg_pvpNeutralElementReduction As Integer, ByVal arg_pvpEarthElementReduction As Integer, ByVal arg_pvpWaterElementReduction As Integer, ByVal arg_pvpAirElementReduction As Integer, ByVal arg_pvpFireElementReduction As Integer, ByVal arg_dodgePALostProbability As UInteger, ByVal arg_dodgePMLostProbability As UInteger, ByVal arg_tackleBlock As Integer, ByVal arg_tackleEvade As Integer, ByVal arg_fixedDamageReflection As Integer, ByVal arg_invisibilityState As UInteger, ByVal arg_meleeDamageReceivedPercent As UInteger, ByVal arg_rangedDamageReceivedPercent As UInteger, ByVal arg_weaponDamageReceivedPercent As UInteger, ByVal arg_spellDamageReceivedPercent As UInteger)
        MyBase.New()
        ' Current life is not checked against maxLifePoints or baseMaxLifePoints; a value
        ' above either is stored unchanged.
        lifePoints = arg_lifePoints
        maxLifePoints = arg_maxLifePoints
        baseMaxLifePoints = arg_baseMaxLifePoints
        permanentDamagePercent = arg_permanentDamagePercent
        shieldPoints = arg_shieldPoints
        ' Action and movement points are signed Integers and are not compared with their maxima:
        ' passing 8 action points with a maximum of 6 keeps both numbers.
        actionPoints = arg_actionPoints
        maxActionPoints = arg_maxActionPoints
        movementPoints = arg_movementPoints
        maxMovementPoints = arg_maxMovementPoints
        ' summoner and summoned are set independently; summoned False with summoner 42 is stored
        ' as given.
        summoner = arg_summoner
        summoned = arg_summoned
        ' Resist percents are signed Integers, so a weakness can be negative: -20 stays -20.
        neutralElementResistPercent = arg_neutralElementResistPercent
        earthElementResistPercent = arg_earthElementResistPercent
        waterElementResistPercent = arg_waterElementResistPercent
        airElementResistPercent = arg_airElementResistPercent
        fireElementResistPercent = arg_fireElementResistPercent
        neutralElementReduction = arg_neutralElementReduction
        earthElementReduction = arg_earthElementReduction
        waterElementReduction = arg_waterElementReduction
        airElementReduction = arg_airElementReduction
        fireElementReduction = arg_fireElementReduction
        criticalDamageFixedResist = arg_criticalDamageFixedResist
        addDamageFixedResist = arg_addDamageFixedResist
        ' The pvp resists and reductions are separate fields, not adjustments of the plain ones
        ' above; each of the ten is copied on its own.
        pvpNeutralElementResistPercent = arg_pvpNeutralElementResistPercent
        pvpEarthElementResistPercent = arg_pvpEarthElementResistPercent
        pvpWaterElementResistPercent = arg_pvpWaterElementResistPercent
        pvpAirElementResistPercent = arg_pvpAirElementResistPercent
        pvpFireElementResistPercent = arg_pvpFireElementResistPercent
        pvpNeutralElementReduction = arg_pvpNeutralElementReduction
        pvpEarthElementReduction = arg_pvpEarthElementReduction
        pvpWaterElementReduction = arg_pvpWaterElementReduction
        pvpAirElementReduction = arg_pvpAirElementReduction
        pvpFireElementReduction = arg_pvpFireElementReduction
        ' Dodge probabilities are UInteger, so they are zero or more; no cap such as 100 is
        ' applied.
        dodgePALostProbability = arg_dodgePALostProbability
        dodgePMLostProbability = arg_dodgePMLostProbability
        tackleBlock = arg_tackleBlock
        tackleEvade = arg_tackleEvade
        fixedDamageReflection = arg_fixedDamageReflection
        ' UInteger state value, stored unchanged.
        invisibilityState = arg_invisibilityState
        ' These four received-damage percents are UInteger, so unlike the resists they cannot go
        ' negative.
        meleeDamageReceivedPercent = arg_meleeDamageReceivedPercent
        rangedDamageReceivedPercent = arg_rangedDamageReceivedPercent
        weaponDamageReceivedPercent = arg_weaponDamageReceivedPercent
        spellDamageReceivedPercent = arg_spellDamageReceivedPercent
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public lifePoints As UInteger
    Public maxLifePoints As UInteger
    Public baseMaxLifePoints As UInteger
    Public permanentDamagePercent As UInteger
    Public shieldPoints As UInteger
    Public actionPoints As Integer
    Public maxActionPoints As Integer
    Public movementPoints As Integer
    Public maxMovementPoints As Integer
    Public summoner As Double
    Public summoned As Boolean
    Public neutralElementResistPercent As Integer
    Public earthElementResistPercent As Integer
    Public waterElementResistPercent As Integer
    Public airElementResistPercent As Integer
    Public fireElementResistPercent As Integer
    Public neutralElementReduction As Integer
    Public earthElementReduction As Integer
    Public waterElementReduction As Integer
    Public airElementReduction As Integer
    Public fireElementReduction As Integer
    Public criticalDamageFixedResist As Integer
    Public addDamageFixedResist As Integer
    Public pvpNeutralElementResistPercent As Integer
    Public pvpEarthElementResistPercent As Integer
    Public pvpWaterElementResistPercent As Integer
    Public pvpAirElementResistPercent As Integer
    Public pvpFireElementResistPercent As Integer
    Public pvpNeutralElementReduction As Integer
    Public pvpEarthElementReduction As Integer
    Public pvpWaterElementReduction As Integer
    Public pvpAirElementReduction As Integer
    Public pvpFireElementReduction As Integer
    Public dodgePALostProbability As UInteger
    Public dodgePMLostProbability As UInteger
    Public tackleBlock As Integer
    Public tackleEvade As Integer
    Public fixedDamageReflection As Integer
    Public invisibilityState As UInteger
    Public meleeDamageReceivedPercent As UInteger
    Public rangedDamageReceivedPercent As UInteger
    Public weaponDamageReceivedPercent As UInteger
    Public spellDamageReceivedPercent As UInteger
End Class
