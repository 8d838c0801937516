''' <summary>
''' Gathers a large project-wide pool of routing, signal, scoring, pricing, batch, geometry, stage
''' and marker values as members of a module shared by all code in the project. It also holds three
''' public scale fields and an IsEnabled flag. Each value is independent, because no member reads,
''' derives or validates another. Numbers start at zero and IsEnabled starts at False. A value set
''' in one place is seen everywhere else at once.
''' </summary>
Module ParameterBank
    Private mSpeedLimit As Int32
    Private mTravelDistance As Double
    Private mPassCount As Int32
    Private mCarryOver As Int32
    Private mTargetIndex As Int32
    Private mSourceIndex As Int32
    Private mRouteLength As Int32
    Private mHopCount As Int32
    Private mPacketSize As Int32
    Private mPacketCount As Int32
    Private mBufferDepth As Int32
    Private mChannelCount As Int32
    Private mChannelIndex As Int32
    Private mSignalGain As Double
    Private mNoiseFloor As Double
    Private mFilterCutoff As Double
    Private mFilterBandwidth As Double
    Private mSampleRate As Double
    Private mReadCount As Int32
    Private mWriteCount As Int32
    Private mLoadFactor As Double
    Private mWearFactor As Double
    Private mYieldRatio As Double
    Private mErrorMargin As Double
    Private mRetryAttempts As Int32
    Private mCorrectionTerm As Double
    Private mDriftRate As Double
    Private mScoreTotal As Int32
    Private mScoreBest As Int32
    Private mWeightFirst As Double
    Private mWeightSecond As Double
    Private mRankIndex As Int32
    Private mRankTotal As Int32
    Private mTierLevel As Int32
    Private mPriceRate As Double
    Private mCostBase As Double
    Private mCostExtra As Double
    Private mMarginRate As Double
    Private mBatchIndex As Int32
    Private mBatchTotal As Int32
    Private mShiftIndex As Int32
    Private mShiftTotal As Int32
    Private mGroupIndex As Int32
    Private mAngleStart As Double
    Private mAngleEnd As Double
    Private mArcLength As Double
    Private mChordLength As Double
    Private mPivotOffset As Double
    Private mPivotRatio As Double
    Private mSlopeValue As Double
    Private mCurveValue As Double
    Private mStageIndex As Int32
    Private mStageTotal As Int32
    Private mPhaseShift As Double
    Private mPhaseRate As Double
    Private mModeIndex As Int32
    Private mDampingValue As Double
    Private mOffsetIndex As Int32
    Private mOffsetTotal As Int32
    Private mMarkerIndex As Int32
    Private mMarkerTotal As Int32
    Private mColorIndex As Int32
    Private mColorTotal As Int32
    Private mSymbolIndex As Int32
    ''' <summary>
    ''' ScaleX, ScaleY and ScaleZ are plain public fields rather than properties. That means they
    ''' can be passed ByRef straight into a method and updated in place, but data binding, which
    ''' works through properties, will not see them.
    ''' </summary>
    Public ScaleX As Double
    Public ScaleY As Double
    Public ScaleZ As Double
    Private mRandom As System.Random
    Private mFirstFlag As Boolean
    Private mSecondFlag As Boolean

    ''' <summary>
    ''' Each property is auto-implemented and returns exactly what was last stored. None of them
    ''' clamps a speed, count or index, so a negative SpeedLimit or an index beyond its total is
    ''' kept as given.
    ''' </summary>
    Public Property SpeedLimit As Int32
    Public Property TravelDistance As Double
    Public Property PassCount As Int32
    Public Property CarryOver As Int32
    Public Property TargetIndex As Int32
    Public Property SourceIndex As Int32
    Public Property RouteLength As Int32
    Public Property HopCount As Int32
    Public Property PacketSize As Int32
    Public Property PacketCount As Int32
    Public Property BufferDepth As Int32
    ''' <summary>
    ''' These are the same names as in CalibrationValues. Where both modules are visible,
    ''' unqualified use is ambiguous, so write ParameterBank.ChannelCount to pick this one.
    ''' </summary>
    Public Property ChannelCount As Int32
    Public Property ChannelIndex As Int32
    Public Property SignalGain As Double
    Public Property NoiseFloor As Double
    Public Property FilterCutoff As Double
    Public Property FilterBandwidth As Double
    Public Property SampleRate As Double
    ''' <summary>
    ''' ReadCount and WriteCount are Int32. A caller incrementing them with the default overflow
    ''' checks gets an OverflowException at 2147483647 + 1 instead of a wrap.
    ''' </summary>
    Public Property ReadCount As Int32
    Public Property WriteCount As Int32
    Public Property LoadFactor As Double
    Public Property WearFactor As Double
    Public Property YieldRatio As Double
    Public Property ErrorMargin As Double
    Public Property RetryAttempts As Int32
    Public Property CorrectionTerm As Double
    Public Property DriftRate As Double
    Public Property ScoreTotal As Int32
    Public Property ScoreBest As Int32
    Public Property WeightFirst As Double
    Public Property WeightSecond As Double
    Public Property RankIndex As Int32
    Public Property RankTotal As Int32
    Public Property TierLevel As Int32
    ''' <summary>
    ''' Double values here accept NaN and infinities unchanged. For example, a MarginRate that a
    ''' caller computes as 1.0 / 0 is stored as positive infinity with no exception.
    ''' </summary>
    Public Property PriceRate As Double
    Public Property CostBase As Double
    Public Property CostExtra As Double
    Public Property MarginRate As Double
    Public Property BatchIndex As Int32
    Public Property BatchTotal As Int32
    Public Property ShiftIndex As Int32
    Public Property ShiftTotal As Int32
    Public Property GroupIndex As Int32
    Public Property AngleStart As Double
    Public Property AngleEnd As Double
    Public Property ArcLength As Double
    Public Property ChordLength As Double
    Public Property PivotOffset As Double
    Public Property PivotRatio As Double
    Public Property SlopeValue As Double
    Public Property CurveValue As Double
    Public Property StageIndex As Int32
    Public Property StageTotal As Int32
    Public Property PhaseShift As Double
    Public Property PhaseRate As Double
    Public Property ModeIndex As Int32
    Public Property DampingValue As Double
    Public Property OffsetIndex As Int32
    Public Property OffsetTotal As Int32
    Public Property MarkerIndex As Int32
    Public Property MarkerTotal As Int32
    Public Property ColorIndex As Int32
    Public Property ColorTotal As Int32
    Public Property SymbolIndex As Int32
    ''' <summary>
    ''' IsEnabled starts False, so code testing it sees the disabled state until something sets it
    ''' to True.
    ''' </summary>
    Public Property IsEnabled As Boolean
End Module
