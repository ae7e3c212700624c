Imports System.Drawing
Imports ZedGraph

''' <summary>
''' Module members are shared: one copy serves the whole program, and any form can read or overwrite
''' them. Each value must be set before a calculation reads it, since numeric fields start at zero.
''' </summary>
Module Globals_RadarCalc

    '''''''''''''''''''''''''''''''''''''''''''
    '     GLOBAL VARIABLE DECLARATIONS        '
    '''''''''''''''''''''''''''''''''''''''''''

#Region "GLOBALS"

    ''' <summary>
    ''' Integer keeps whole kilometres only, so a fractional slant range cannot be stored here.
    ''' </summary>
    Public RadarToTowerRange As Integer ' (in km) slant range between radar and RTG tower
    Public RadarToTargetRange As Integer  ' (in km) slant range between radar and target
    Public RadarTXpower, RTGAntennaRXpower, RadarReceivedAntennaPower As Double
    Public EquivalentRTGTXpower As Double ' RTG Tower is assumed as an ideal 'omni' transmitter, this is the transmit power it would need to have in order to make the power density at the same location as the real RTG antenna.
    Public TowerPDfromRadar, TowerEfieldFromRadar As Double  ' Power density (in W/m^2) and electric field values at the tower located at a slant range from the radar, assuming omnidirectional RTG tower.
    Public TargetReceivedPD, TargetReflectedPD, RadarReceivedPD As Double ' Power densities at target and return at radar.
    Public Eq_TargetAntGain, TargetReflectedPower As Double ' equivalent, substitute RTG antenna gain on target, and subsequently reflected power from target
    Public TargetReflectedEField, EfieldReturnedAtRadar As Double ' E field generated from target in response to power density at target, and subsequently portion coming back to radar.
    Public RTG_RXAntGainNum, RadarTXAntGainNum As Double ' RTG_RX Antenna and radar TX Antenna Gains in numeric form.
    Public RTGAntennaFactor, RadarAntennaFactor As Double  ' correction factors relating to region of Antenna from radiating antenna element.
    Public RTGAntennaAe, RadarAntennaAe As Double  ' Effective Areas of Antennas (in square meters)
    Public Frequency, FrequencyHz, WaveLength As Double
    Public TargetRCS, Att As Double ' Target RCS and signal Attenuation
    ''' <summary>
    ''' Until assigned this holds the default Color, Color.Empty.
    ''' </summary>
    Public BackColor_GB3 As Color   ' Background color for GroupBox3

#End Region


End Module
