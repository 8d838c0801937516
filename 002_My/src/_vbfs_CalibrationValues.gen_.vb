''' <summary>
''' Holds one project-wide set of sensor, probe, temperature, air, pressure, wind, sample, channel
''' and pulse numbers as module properties, so any code in the project can read and write them by
''' name without creating an instance. Nothing here validates, converts or links the values. Each
''' starts at zero and keeps whatever a caller last stored.
''' </summary>
Module CalibrationValues
    Private mSensorOffset As Double
    Private mSensorScale As Double
    Private mSensorBias As Double
    Private mProbeLength As Double
    Private mProbeWidth As Double
    Private mProbeDepth As Double
    Private mReferenceTemp As Double
    Private mAmbientTemp As Double
    Private mHeatCoefficient As Double
    Private mThermalMass As Double
    Private mAirDensity As Double
    Private mHumidityRatio As Double
    Private mPressureOffset As Double
    Private mPressureScale As Double
    Private mAltitudeValue As Double
    Private mWindSpeed As Double
    Private mWindGust As Double
    Private mWindBearing As Double
    Private mSampleCount As Int32
    Private mSampleIndex As Int32
    Private mChannelCount As Int32
    Private mChannelIndex As Int32
    Private mPulseWidth As Double
    Private mPulseHeight As Double
    Private mPulseDelay As Double
    Private mSettings As RiverModelSettings

    ''' <summary>
    ''' Every property here is auto-implemented, so the getter returns exactly the last value set. A
    ''' caller that sets SensorScale to 0 reads 0 back with no error.
    ''' </summary>
    Public Property SensorOffset As Double
    Public Property SensorScale As Double
    Public Property SensorBias As Double
    Public Property ProbeLength As Double
    Public Property ProbeWidth As Double
    Public Property ProbeDepth As Double
    Public Property ReferenceTemp As Double
    Public Property AmbientTemp As Double
    Public Property HeatCoefficient As Double
    Public Property ThermalMass As Double
    Public Property AirDensity As Double
    Public Property HumidityRatio As Double
    Public Property PressureOffset As Double
    Public Property PressureScale As Double
    Public Property AltitudeValue As Double
    Public Property WindSpeed As Double
    Public Property WindGust As Double
    Public Property WindBearing As Double
    Public Property SampleCount As Int32
    Public Property SampleIndex As Int32
    ''' <summary>
    ''' ParameterBank also declares ChannelCount and ChannelIndex. Where both modules are visible,
    ''' an unqualified reference is ambiguous and must be written as CalibrationValues.ChannelCount.
    ''' </summary>
    Public Property ChannelCount As Int32
    Public Property ChannelIndex As Int32
    Public Property PulseWidth As Double
    Public Property PulseHeight As Double
    Public Property PulseDelay As Double
End Module
