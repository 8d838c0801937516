''' <summary>
''' Keeps one project-wide set of display values for frames, tiles, zoom, pan, rotation, layers,
''' colour and tone as module properties, readable and writable by name from anywhere in the
''' project. Values start at zero and are stored unchecked, so no range, such as FrameIndex staying
''' below FrameTotal, is enforced.
''' </summary>
Module DisplayParameters
    Private mFrameIndex As Int32
    Private mFrameTotal As Int32
    Private mTileIndex As Int32
    Private mTileWidth As Double
    Private mTileHeight As Int32
    Private mZoomLevel As Double
    Private mPanX As Double
    Private mPanY As Double
    Private mRotationAngle As Double
    Private mLayerIndex As Int32
    Private mLayerOpacity As Double
    Private mBlendRatio As Double
    Private mHueShift As Double
    Private mSaturationLevel As Double
    Private mBrightnessLevel As Double
    Private mContrastLevel As Double
    Private mGammaValue As Double
    Private mEdgeStrength As Double
    Private mGlowRadius As Double
    Private mShadowOffset As Double
    Private mShadowDepth As Double
    Private mHighlightLevel As Double
    Private mMidtoneLevel As Double
    Private mShadowLevel As Double
    Private mExposureLevel As Double
    Private mVignetteStrength As Double

    Public Property FrameIndex As Int32
    Public Property FrameTotal As Int32
    Public Property TileIndex As Int32
    Public Property TileWidth As Double
    ''' <summary>
    ''' TileHeight is Int32 while TileWidth is Double. With Option Strict Off, a Double assigned
    ''' here rounds to even, so 2.5 stores 2 and 3.5 stores 4. With Option Strict On, that
    ''' assignment does not compile.
    ''' </summary>
    Public Property TileHeight As Int32
    Public Property ZoomLevel As Double
    Public Property PanX As Double
    Public Property PanY As Double
    Public Property RotationAngle As Double
    Public Property LayerIndex As Int32
    Public Property LayerOpacity As Double
    Public Property BlendRatio As Double
    Public Property HueShift As Double
    Public Property SaturationLevel As Double
    Public Property BrightnessLevel As Double
    Public Property ContrastLevel As Double
    Public Property GammaValue As Double
    Public Property EdgeStrength As Double
    Public Property GlowRadius As Double
    Public Property ShadowOffset As Double
    Public Property ShadowDepth As Double
    Public Property HighlightLevel As Double
    Public Property MidtoneLevel As Double
    Public Property ShadowLevel As Double
    Public Property ExposureLevel As Double
    Public Property VignetteStrength As Double
End Module
