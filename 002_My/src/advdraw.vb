' Holds a GDI back-buffer wrapper and the state layout of a raster signal processor. DibSection
' keeps a memory device context, a bitmap selected into it, and the bitmap that selection
' displaced. Dispose releases them in reverse order and treats a zero bufferDC as its released
' marker. Its nested BitmapInfoHeader mirrors the Win32 BITMAPINFOHEADER: 4+4+4+2+2+6×4 = 40
' bytes, passed by reference to CreateDIBSection. SignalProcessor meets IRasterProcessor by
' handing out its channel array and its document through two read-only properties, and its other
' members are fields, auto-properties and two nested record classes.
Imports MapWinGIS
Imports WF = System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Math

''' <summary>バックバッファ用の DIB セクションを扱うクラスです。</summary>
Partial Friend NotInheritable Class DibSection
    Implements IDisposable

    Private formDC As IntPtr 'フォームのデバイスコンテキストのハンドル
    Private bufferDC As IntPtr 'バックバッファのデバイスコンテキストのハンドル
    Private bitmapHandle As IntPtr 'バックバッファに貼り付けるビットマップのハンドル
    Private oldBitmap As IntPtr '上記ビットマップをバックバッファ用のデバイスコンテキストに選択したあとで得られるビットマップのハンドル
    Private controlWidth As Integer 'コントロールの幅
    Private controlHeight As Integer 'コントロールの高さ
    Private bitsPerPixel As Integer 'ビットマップのビット数
    Private backBufferPixels As Byte() 'バックバッファ画像

    ''' <summary>バックバッファのビットマップとデバイスコンテキストを解放します</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' A zero bufferDC means the buffer was never created or has already been released, so a
        ' repeated Dispose call returns here without touching GDI again.
        If bufferDC = IntPtr.Zero Then Return
        ' Selecting the displaced bitmap back into the memory DC detaches bitmapHandle; GDI will
        ' not delete a bitmap that is still selected into a device context, so this step must come
        ' before DeleteObject.
        SelectObject(bufferDC, oldBitmap)
        DeleteObject(bitmapHandle)
        ' The memory DC is deleted last, once nothing created here is still selected into it.
        DeleteDC(bufferDC)
        ' Zeroing the DC handle arms the guard above, and clearing bitmapHandle keeps the freed
        ' DIB handle from being used again.
        bufferDC = IntPtr.Zero
        bitmapHandle = IntPtr.Zero
        ' Dropping the reference to the back-buffer byte array lets the garbage collector reclaim
        ' it together with the released GDI objects.
        backBufferPixels = Nothing
    End Sub

    ''' <summary>デバイスコンテキストを作成する</summary>
    ''' <param name="hDC">既存のデバイスコンテキスト。 null 参照の場合、関数は、プライマリ ディスプレイに対して互換性のあるデバイスコンテキストを作成します。</param>
    ''' <returns>関数が成功すると、新しいデバイスコンテキストへのハンドルが返されます</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function CreateCompatibleDC(ByVal hDC As IntPtr) As IntPtr
    End Function

    ''' <summary>デバイスコンテキストを削除します</summary>
    ''' <param name="hDC">デバイスコンテキストのハンドル。CreateCompatibleDC を使用して既に作成されている必要があります。</param>
    ''' <returns>関数が成功すると、戻り値は TRUE です。関数が失敗すると、戻り値は FALSE になります</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function DeleteDC(ByVal hDC As IntPtr) As Boolean
    End Function

    ''' <summary>GDI オブジェクトをデバイスコンテキストに選択します</summary>
    ''' <param name="hDC">デバイスコンテキスト(DC)のハンドル</param>
    ''' <param name="hgdiobj">GDI オブジェクトへのハンドル</param>
    ''' <returns>関数が成功すると、指定されたオブジェクトを選択する前に指定したデバイス コンテキストで選択されていたオブジェクトの値へのハンドルが返されます</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function SelectObject(ByVal hDC As IntPtr, ByVal hgdiobj As IntPtr) As IntPtr
    End Function

    ''' <summary>論理ペン、ブラシ、フォント、ビットマップ、リージョン、またはパレットを削除し、オブジェクトによって使用されていたすべてのシステム リソースを解放します</summary>
    ''' <param name="hObject">論理ペン、ブラシ、フォント、ビットマップ、リージョン、またはパレットへのハンドル</param>
    ''' <returns>関数が成功すると、戻り値は TRUE です。関数が失敗すると、戻り値は FALSE になります</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    ''' <summary>すべての未処理の GDI 操作をフラッシュします</summary>
    ''' <returns>関数が成功すると、戻り値は TRUE です。関数が失敗すると、戻り値は FALSE になります</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function GdiFlush() As Boolean
    End Function

    ''' <summary>DIB(デバイスに依存しないビットマップ)を作成し、DIB のビットにアプリケーションがアクセスできるポインターへの変数を設定します</summary>
    ''' <param name="hdc">デバイスコンテキストのハンドル</param>
    ''' <param name="pBmi">BITMAPINFOHEADER 構造体</param>
    ''' <param name="iUsage">カラーテーブルが RGB 値の配列(DIB_RGB_COLORS)か、論理パレットのインデックス(DIB_PAL_COLORS)かを示す値</param>
    ''' <param name="ppvBits">DIB ビットの値へのポインターへのポインター</param>
    ''' <param name="hSection">オプション。DIB の作成に使用するファイル マッピング オブジェクトのハンドル</param>
    ''' <param name="dwOffset">ファイルの開始からビットの値へのオフセット。hSection が NULL の場合は無視されます</param>
    ''' <returns>関数が成功すると、戻り値は新しい DIB のハンドルです。失敗すると、戻り値は NULL です。付加的なエラー情報を取得するには、GetLastError を呼び出します</returns>
    <DllImport("gdi32.dll")>
    Private Shared Function CreateDIBSection(ByVal hdc As IntPtr, ByRef pBmi As BitmapInfoHeader, ByVal iUsage As UInteger, ByRef ppvBits As IntPtr, ByVal hSection As IntPtr, ByVal dwOffset As UInteger) As IntPtr
    End Function

    ''' <summary>
    ''' Read-only auto-property: it can be assigned only inside a constructor of this class and
    ''' stays fixed afterwards.
    ''' </summary>
    Public ReadOnly Property ByteCount As Integer

    ''' <summary>device-independent bitmap (DIB) の寸法と色の形式に関する情報を定義します</summary>
    Private Structure BitmapInfoHeader

        ''' <summary>構造体の長さをバイト単位</summary>
        Public Size As Integer

        ''' <summary>ビットマップの幅(ピクセル単位)</summary>
        Public Width As Integer

        ''' <summary>ビットマップの高さ(ピクセル単位)</summary>
        Public Height As Integer

        ''' <summary>ターゲット デバイスの面の数。この値は、1 に設定する必要があります</summary>
        Public Planes As Short

        ''' <summary>色深度。1 ピクセルを定義するために必要なビット数</summary>
        Public BitCount As Short

        ''' <summary>圧縮の種類</summary>
        Public Compression As Integer

        ''' <summary>イメージ サイズ(バイト単位)</summary>
        Public SizeImage As Integer

        ''' <summary>1 メートル当たりのピクセル数で表した、対象デバイスのイメージの水平解像度</summary>
        Public XPelsPerMeter As Integer

        ''' <summary>1 メートル当たりのピクセル数で表した、対象デバイスのイメージの垂直解像度</summary>
        Public YPelsPerMeter As Integer

        ''' <summary>カラー テーブルに実際に使われるカラー インデックスの数</summary>
        Public ClrUsed As Integer

        ''' <summary>ビットマップの表示に重要とみなされるカラー インデックスの数</summary>
        Public ClrImportant As Integer
    End Structure
End Class

Partial Public Class SignalProcessor
    Implements IRasterProcessor

#Region "Constant"

    Public Const DefaultVersion As Integer = 66051
    Public Const BuildId As UInteger = 197121
#End Region ' Constant

#Region "Field"

    Private Const kMaxMemoryBuffer As Double = 1.6E+07
    Private Const dMINIMUM_SIZE As Double = 0.000000001

    Private kZeroPtxX_Set As Boolean
    Private kZeroPtxY_Set As Boolean

    Private phMinimumHeight As Single
    Private phLastWidth As Boolean
    Private phLastHeight As Boolean
    ''' <summary>バッファがデバイスコンテキストを持っているかどうか</summary>
    Private phAllowHDC As Boolean

    Private phDocumentZoom As Double
    ''' <summary>
    ''' A private, read-only lock object: no outside code can lock on it, and ReadOnly keeps the
    ''' reference from being replaced while a thread holds its monitor.
    ''' </summary>
    Private ReadOnly phLock As New Object

    Private phMxStepY As Double
    Private phMxStepX As Double
    Private phMxStepZ As Double

    Private phRefreshMode As Boolean
    Private phSearching As Boolean
    Private phDocument As ShapeDocument
    Private phOffsetX As Double
    Private phOffsetY As Double

    Private phCallDepth As Integer
    Private phCallHeight As Integer
    Private phCallWidth As Integer
    ''' <summary>
    ''' phSeriesX, phSeriesY and phSeriesZ are independent arrays, and nothing in these declarations
    ''' forces their lengths to match.
    ''' </summary>
    Private phSeriesX As Double()
    Private phSeriesY As Double()
    Private phSeriesZ As Double()
    Private phIndexMap As Integer()
    Private phMinValue As Single
    Private phMaxValue As Single

    Private phTileHorz As Double
    Private phTileVtec As Double
    Private phLayerSpacing As Double
    Private phAirValue As Double
    Private phStdValue As Double
    Private phLowerBound As Double
    Private phUpperBound As Double
    Private phBufferBytes As Byte()

    Private phNoneChunk As Boolean
    Private phVertexOvc As ShapeDocument.ShapeHeader

    ''' <summary>描画中に行うよう設定されたコマンドリスト</summary>
    Private phOnDrawCmd As List(Of ProcessedFrame)
    Private phOnDrawScale As Double

#Region "Cache"

    Private phUseCache As Boolean

#End Region ' Cache

    ''' <summary>
    ''' Jagged array with one inner Single array per channel; ghqm returns this exact reference, so
    ''' writes made through that property land here.
    ''' </summary>
    Private phChannelData As Single()()
    Private phChannelSums As Single()
    Private phChunkFrom As Integer
    Private phChunkTo As Integer
    Private phStepSize As Double
    Private phRange As Double
    Private phThreshold As Double
    Private phCacheValid As Boolean
    Private phCacheIndex As Integer
    Private phCoderBusy As Boolean
    Private phCoderIndex As Integer
    Private phSmoothed As Single()
    Private phCoderCache As Double()
    Private phFiltered As Single()
    Private phFlags As Byte()
    Private phAddresses As Integer()
    Private phRowWeights As Single()
    Private phColumnWeights As Single()
    Private phOvchunkfrom As Integer()
    Private phOvchunkto As Integer()
    Private phBinIndex As Integer()
    Private phSpectrum As Single()
    Private phMaskA As Byte()
    Private phMaskB As Byte()
    Private phScaleFactor As Single
    Private phWindowA As Single()
    Private phWindowB As Single()
    Private phWindowC As Single()
    Private phPeakMap As Integer()
    Private phSolver As TerrainSolver
    Private phHasSolver As Boolean
    Private phSolverReady As Boolean
    Private phGainLow As Single
    Private phGainHigh As Single
    Private phRateA As Double
    Private phRateB As Double
    Private phRateC As Double
    Private phRateD As Double

#Region "タイマー計測関連"
    ''' <summary>
    ''' Both timer limits are Long millisecond values, the same type Stopwatch uses for elapsed
    ''' milliseconds; this 300 ms limit is three times the 100 ms one below.
    ''' </summary>
    Private Const phTIMER_EDMb As Long = 300 'ms

    Private Const phTIMER_EDMa As Long = 100 'ms

    Private phrestart As Boolean
    Private phStopwatch As Stopwatch
    Private phRefreshLimited As Boolean
    Private phLastTick As Long

    ''' <summary>
    ''' ReadOnly fixes only which array phHistory refers to once construction ends; its elements can
    ''' still be overwritten.
    ''' </summary>
    Private ReadOnly phHistory As Double()
    Private phHistoryMean As Double
    Private phHistoryStd As Double
    Private phProgress As Action(Of Double)
    Private phProgressStep As Integer
    Private phPeakValues As Single()
    Private phPeakStarts As Integer()
    Private phPeakEnds As Integer()
    Private phBatchIndex As Integer
    Private phBatchCount As Integer
#End Region

    ''' <summary>
    ''' Public constants are copied into calling code when it compiles, so changing a value here
    ''' needs dependent code rebuilt.
    ''' </summary>
    Public Const DefaultBatchSize As Integer = 20
    ''' <summary>
    ''' 300000 ms is 300 seconds, or five minutes.
    ''' </summary>
    Public Const DefaultTimeoutMs As Integer = 300000
    Private Const kDefaultInterval As Double = 500.0

#End Region ' Field

#Region "Property"

    Public Property IsRunning As Boolean
    Public Property IsPaused As Boolean
    Public Property Gain As Single
    Public Property IsMuted As Boolean
    Public Property IsLocked As Boolean
    Public Property IsDirty As Boolean
    Public Property ElapsedSeconds As Double
    Public Property IsEnabled As Boolean
    Public Property IsReversed As Boolean
    ''' <summary>
    ''' Options has its own hidden backing field; adiu returns phDocument, not this property, so the
    ''' two can hold different ShapeDocument instances.
    ''' </summary>
    Friend ReadOnly Property Options As ShapeDocument
    ''' <summary>
    ''' ProgressCallback is backed separately from the phProgress field, so setting one leaves the
    ''' other unchanged.
    ''' </summary>
    Friend Property ProgressCallback As Action(Of Double)
    Public ReadOnly Property FrameCount As Integer
    Public ReadOnly Property ChannelCount As Integer
    Public ReadOnly Property SampleIndex As Integer
    Public ReadOnly Property HasOutput As Boolean
    Public ReadOnly Property IsSynced As Boolean
    Public ReadOnly Property BankCount As Integer
    Public ReadOnly Property IsNormalized As Boolean
    Public ReadOnly Property HistoryLength As Integer
    Public ReadOnly Property HistoryIndex As Integer
    Public ReadOnly Property PeakCount As Integer
    Public ReadOnly Property StartTime As Double
    Public ReadOnly Property EndTime As Double
    Public ReadOnly Property TotalDuration As Double
    Public ReadOnly Property PeakIndices As Integer()
    Public ReadOnly Property ZeroCrossings As Integer()
    Public ReadOnly Property LowBins As Integer()
    Public ReadOnly Property Mean As Double
    Public ReadOnly Property Variance As Double
    Public ReadOnly Property Slope As Double
    Public ReadOnly Property Scale As Double
    ''' <summary>
    ''' Array-typed property: the setter swaps the whole reference, and the getter hands out the
    ''' live array rather than a copy.
    ''' </summary>
    Public Property Timestamps As Double()
    Public Property RetryCount As Integer
    Public ReadOnly Property RmsValue As Double
    ''' <summary>
    ''' Meets the interface member by returning phChannelData itself, so it yields Nothing until
    ''' that field is assigned.
    ''' </summary>
    Public ReadOnly Property ghqm As Single()() Implements IRasterProcessor.ghqm
        Get
            Return phChannelData
        End Get
    End Property
    ''' <summary>
    ''' Meets the interface document member from phDocument, a field separate from the Options
    ''' property.
    ''' </summary>
    Public ReadOnly Property adiu As ShapeDocument Implements IRasterProcessor.adiu
        Get
            Return phDocument
        End Get
    End Property

#End Region ' Property

    ''' <summary>
    ''' Mutable record with public fields and no constructor, held in phOnDrawCmd; its Samples and
    ''' Data arrays stay Nothing until something fills them.
    ''' </summary>
    Private Class ProcessedFrame
        Public Time As Double
        Public Width As Integer
        Public Height As Integer
        Public Samples As Single()
        Public Data As Byte()
    End Class

    ''' <summary>
    ''' Per-frame working values; Range is stored as its own field, and nothing in this class ties
    ''' it to Top minus Bottom.
    ''' </summary>
    Private Class FrameState
        Public Index As Integer
        Public Count As Integer
        Public Bottom As Double
        Public Top As Double
        Public Range As Double
        Public Values As Single()
        Public Flags As Byte()
        Public Indices As Integer()
        Public Weights As Single()
        Public Gradients As Single()
    End Class
End Class
