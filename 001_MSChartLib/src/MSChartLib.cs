/*
 * Declares the enumerations, two creatable COM classes and one dispatch interface of a COM
 * charting type library, so that managed code can name the library's numeric constants and call
 * its objects. Nothing here has a managed body. The enums carry only values, and each method is
 * either an extern class member or an interface member whose call the runtime forwards to the
 * underlying COM object. Each type carries a GuidAttribute that ties it to its type-library entry.
 * The numeric values, DispIds and declaration order must stay as written, or calls will reach the
 * wrong COM member or pass the wrong constant.
 */
namespace MSChartLib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Only the numeric value of a member crosses into COM, not its name, so renumbering a member
    /// changes which chart type the control receives. The GUID binds this enum to its entry in the
    /// type library.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("30B9EDB0-691A-11CE-B525-0020AF2337F2")]
    public enum VtChChartType {
        
        VtChChartType3dBar = 0,
        
        VtChChartType2dBar = 1,
        
        VtChChartType3dLine = 2,
        
        VtChChartType2dLine = 3,
        
        VtChChartType3dArea = 4,
        
        VtChChartType2dArea = 5,
        
        VtChChartType3dStep = 6,
        
        VtChChartType2dStep = 7,
        
        VtChChartType3dCombination = 8,
        
        VtChChartType2dCombination = 9,
        
        /// <summary>
        /// TypeLibVarAttribute(64) is TypeLibVarFlags.FHidden, which marks this constant as hidden
        /// in the type library. It is still an ordinary value that can be passed, and the same
        /// applies to every member below that carries this attribute.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dHorizontalBar = 10,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dHorizontalBar = 11,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dClusteredBar = 12,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dPie = 13,
        
        VtChChartType2dPie = 14,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dDoughnut = 15,
        
        VtChChartType2dXY = 16,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dPolar = 17,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dRadar = 18,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dBubble = 19,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dHiLo = 20,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dGantt = 21,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dGantt = 22,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dSurface = 23,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType2dContour = 24,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dScatter = 25,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartType3dXYZ = 26,
        
        /// <summary>
        /// This value equals the number of members before it: 0 through 26 is 27 values. A loop
        /// from 0 up to but not including it visits each chart type once, and the value itself is
        /// not a chart type.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChChartTypeCount = 27,
    }
    
    /// <summary>
    /// TypeLibTypeAttribute(16) is TypeLibTypeFlags.FHidden, so the whole enumeration is hidden in
    /// the type library. Its values are used like those of any other enum here, and the same flag
    /// appears on the other enums carrying this attribute.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C2-1032-11CF-8411-00AA0042CB33")]
    public enum VtChContourColorType {
        
        VtChContourColorTypeAutomatic = 0,
        
        VtChContourColorTypeGradient = 1,
        
        VtChContourColorTypeManual = 2,
    }
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C3-1032-11CF-8411-00AA0042CB33")]
    public enum VtChContourDisplayType {
        
        VtChContourDisplayTypeCBands = 0,
        
        VtChContourDisplayTypeCLines = 1,
    }
    
    /// <summary>
    /// Zero is the named member None here, so a field of this type that is left at its default
    /// value holds a defined member.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1B8-1032-11CF-8411-00AA0042CB33")]
    public enum VtChDateIntervalType {
        
        VtChDateIntervalTypeNone = 0,
        
        VtChDateIntervalTypeDaily = 1,
        
        VtChDateIntervalTypeWeekly = 2,
        
        VtChDateIntervalTypeSemimonthly = 3,
        
        VtChDateIntervalTypeMonthly = 4,
        
        VtChDateIntervalTypeYearly = 5,
    }
    
    /// <summary>
    /// Only two values are defined, 0 and 1, so a default-initialized field of this type equals
    /// VtChDrawModeDraw.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BD2C42F1-6931-11CE-B525-0020AF2337F2")]
    public enum VtChDrawMode {
        
        VtChDrawModeDraw = 0,
        
        VtChDrawModeBlit = 1,
    }
    
    /// <summary>
    /// The values are distinct powers of two, so they can be combined with bitwise OR; for example,
    /// Value | SeriesName is 1 | 4 = 5. The enum has no FlagsAttribute, so ToString on a
    /// combination returns the number ("5"). No member is 0, so default(VtChLabelComponent) matches
    /// no name.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1A7-1032-11CF-8411-00AA0042CB33")]
    public enum VtChLabelComponent {
        
        VtChLabelComponentValue = 1,
        
        VtChLabelComponentPercent = 2,
        
        VtChLabelComponentSeriesName = 4,
        
        VtChLabelComponentPointName = 8,
    }
    
    /// <summary>
    /// Zero is None in this enum and in the next, so an unset field of either type holds the None
    /// member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1C0-1032-11CF-8411-00AA0042CB33")]
    public enum VtChLabelLineStyle {
        
        VtChLabelLineStyleNone = 0,
        
        VtChLabelLineStyleStraight = 1,
        
        VtChLabelLineStyleBent = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1C1-1032-11CF-8411-00AA0042CB33")]
    public enum VtChLabelLocationType {
        
        VtChLabelLocationTypeNone = 0,
        
        VtChLabelLocationTypeAbovePoint = 1,
        
        VtChLabelLocationTypeBelowPoint = 2,
        
        VtChLabelLocationTypeCenter = 3,
        
        VtChLabelLocationTypeBase = 4,
        
        VtChLabelLocationTypeInside = 5,
        
        VtChLabelLocationTypeOutside = 6,
        
        VtChLabelLocationTypeLeft = 7,
        
        VtChLabelLocationTypeRight = 8,
    }
    
    /// <summary>
    /// TopLeft, not a "none" value, takes 0, so a default-initialized field of this type means
    /// TopLeft. Custom, at 8, comes after the eight fixed positions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B5-1032-11CF-8411-00AA0042CB33")]
    public enum VtChLocationType {
        
        VtChLocationTypeTopLeft = 0,
        
        VtChLocationTypeTop = 1,
        
        VtChLocationTypeTopRight = 2,
        
        VtChLocationTypeLeft = 3,
        
        VtChLocationTypeRight = 4,
        
        VtChLocationTypeBottomLeft = 5,
        
        VtChLocationTypeBottom = 6,
        
        VtChLocationTypeBottomRight = 7,
        
        VtChLocationTypeCustom = 8,
    }
    
    /// <summary>
    /// Only bits 4 and 8 are named, and a value can hold both (4 | 8 = 12). To test for one key,
    /// mask it, e.g. (flags &amp; VtChMouseFlagControlKeyDown) != 0, rather than comparing with ==.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1AB-1032-11CF-8411-00AA0042CB33")]
    public enum VtChMouseFlag {
        
        VtChMouseFlagShiftKeyDown = 4,
        
        VtChMouseFlagControlKeyDown = 8,
    }
    
    /// <summary>
    /// The values run from 0 without gaps. The part parameters of SelectPart, GetSelectedPart and
    /// TwipsToChartPart further down are declared short, so a member of this enum must be cast to
    /// short to be passed.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1D6-1032-11CF-8411-00AA0042CB33")]
    public enum VtChPartType {
        
        VtChPartTypeChart = 0,
        
        VtChPartTypeTitle = 1,
        
        VtChPartTypeFootnote = 2,
        
        VtChPartTypeLegend = 3,
        
        VtChPartTypePlot = 4,
        
        VtChPartTypeSeries = 5,
        
        VtChPartTypeSeriesLabel = 6,
        
        VtChPartTypePoint = 7,
        
        VtChPartTypePointLabel = 8,
        
        VtChPartTypeAxis = 9,
        
        VtChPartTypeAxisLabel = 10,
        
        VtChPartTypeAxisTitle = 11,
        
        VtChPartTypeSeriesName = 12,
        
        VtChPartTypePointName = 13,
        
        /// <summary>
        /// VtChPartTypeCount is 14, the number of members before it, and it marks the end of the
        /// range rather than naming a part.
        /// </summary>
        VtChPartTypeCount = 14,
    }
    
    /// <summary>
    /// The six values are numbered 0 to 5: the three Max variants come first (chart, row, column),
    /// then the three Sum variants in the same order.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1BA-1032-11CF-8411-00AA0042CB33")]
    public enum VtChPercentAxisBasis {
        
        VtChPercentAxisBasisMaxChart = 0,
        
        VtChPercentAxisBasisMaxRow = 1,
        
        VtChPercentAxisBasisMaxColumn = 2,
        
        VtChPercentAxisBasisSumChart = 3,
        
        VtChPercentAxisBasisSumRow = 4,
        
        VtChPercentAxisBasisSumColumn = 5,
    }
    
    /// <summary>
    /// This enum and the next are the parameter types of WeightingClass.Set further down, so their
    /// values pass directly into that call as Basis and Style.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1BB-1032-11CF-8411-00AA0042CB33")]
    public enum VtChPieWeightBasis {
        
        VtChPieWeightBasisNone = 0,
        
        VtChPieWeightBasisTotal = 1,
        
        VtChPieWeightBasisSeries = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1BC-1032-11CF-8411-00AA0042CB33")]
    public enum VtChPieWeightStyle {
        
        VtChPieWeightStyleArea = 0,
        
        VtChPieWeightStyleDiameter = 1,
    }
    
    /// <summary>
    /// The three values are 0 to 2, and Linear is at 0, so a default-initialized field of this type
    /// is linear.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B9-1032-11CF-8411-00AA0042CB33")]
    public enum VtChScaleType {
        
        VtChScaleTypeLinear = 0,
        
        VtChScaleTypeLogarithmic = 1,
        
        VtChScaleTypePercent = 2,
    }
    
    /// <summary>
    /// This enum starts below zero: Varies is -2 and Default is -1, and the concrete series types
    /// start at 0. Its numbering differs from VtChChartType; for example, 2dLine is 6 here but 3
    /// there. A value of one enum must therefore never be cast directly to the other.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E0E187A1-69EF-11CE-86B3-444553540000")]
    public enum VtChSeriesType {
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesTypeVaries = -2,
        
        VtChSeriesTypeDefault = -1,
        
        VtChSeriesType3dBar = 0,
        
        VtChSeriesType2dBar = 1,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dHorizontalBar = 2,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dHorizontalBar = 3,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dClusteredBar = 4,
        
        VtChSeriesType3dLine = 5,
        
        VtChSeriesType2dLine = 6,
        
        VtChSeriesType3dArea = 7,
        
        VtChSeriesType2dArea = 8,
        
        VtChSeriesType3dStep = 9,
        
        VtChSeriesType2dStep = 10,
        
        VtChSeriesType2dXY = 11,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dPolar = 12,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dRadarLine = 13,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dRadarArea = 14,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dBubble = 15,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dHiLo = 16,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dHLC = 17,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dHLCRight = 18,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dOHLC = 19,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dOHLCBar = 20,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dGantt = 21,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dGantt = 22,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dPie = 23,
        
        VtChSeriesType2dPie = 24,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dDoughnut = 25,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dDates = 26,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dBarHiLo = 27,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dBarHiLo = 28,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dHorizontalBarHiLo = 29,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dHorizontalBarHiLo = 30,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dClusteredBarHiLo = 31,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dSurface = 32,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType2dContour = 33,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesType3dXYZ = 34,
        
        /// <summary>
        /// VtChSeriesTypeCount is 35, the number of members from 0 to 34. It leaves out the two
        /// negative members, so a loop from 0 up to it covers only the concrete series types.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtChSeriesTypeCount = 35,
    }
    
    /// <summary>
    /// This enum is hidden in the type library, like the other enums marked with
    /// TypeLibTypeAttribute(16). Off is at 0, so a default-initialized field of this type means
    /// off.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("73F50FE0-69F4-11CE-86B3-444553540000")]
    public enum VtChSsLinkMode {
        
        VtChSsLinkModeOff = 0,
        
        VtChSsLinkModeOn = 1,
        
        VtChSsLinkModeAutoParse = 2,
    }
    
    /// <summary>
    /// Each value is a separate bit from 1 to 16, so the values combine with OR; for example,
    /// Minimum | Maximum | Mean = 1 | 2 | 4 = 7. With no FlagsAttribute and no zero member,
    /// default(VtChStats) is 0, which names no statistic.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1D2-1032-11CF-8411-00AA0042CB33")]
    public enum VtChStats {
        
        VtChStatsMinimum = 1,
        
        VtChStatsMaximum = 2,
        
        VtChStatsMean = 4,
        
        VtChStatsStddev = 8,
        
        VtChStatsRegression = 16,
    }
    
    /// <summary>
    /// None is 0, followed by three positions numbered 1 to 3.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1BF-1032-11CF-8411-00AA0042CB33")]
    public enum VtChSubPlotLabelLocationType {
        
        VtChSubPlotLabelLocationTypeNone = 0,
        
        VtChSubPlotLabelLocationTypeAbove = 1,
        
        VtChSubPlotLabelLocationTypeBelow = 2,
        
        VtChSubPlotLabelLocationTypeCenter = 3,
    }
    
    /// <summary>
    /// This enum and the three surface enums after it are hidden in the type library. Each keeps
    /// its own numbering, and CBands and CLines are 1 and 2 in the display and projection enums.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C4-1032-11CF-8411-00AA0042CB33")]
    public enum VtChSurfaceBaseType {
        
        VtChSurfaceBaseTypePedestal = 0,
        
        VtChSurfaceBaseTypeStandard = 1,
        
        VtChSurfaceBaseTypeStandardWithCBands = 2,
        
        VtChSurfaceBaseTypeStandardWithCLines = 3,
    }
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C6-1032-11CF-8411-00AA0042CB33")]
    public enum VtChSurfaceDisplayType {
        
        VtChSurfaceDisplayTypeNone = 0,
        
        VtChSurfaceDisplayTypeCBands = 1,
        
        VtChSurfaceDisplayTypeCLines = 2,
        
        VtChSurfaceDisplayTypeSolid = 3,
        
        VtChSurfaceDisplayTypeSolidWithCLines = 4,
    }
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C7-1032-11CF-8411-00AA0042CB33")]
    public enum VtChSurfaceProjectionType {
        
        VtChSurfaceProjectionTypeNone = 0,
        
        VtChSurfaceProjectionTypeCBands = 1,
        
        VtChSurfaceProjectionTypeCLines = 2,
    }
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1C8-1032-11CF-8411-00AA0042CB33")]
    public enum VtChSurfaceWireframeType {
        
        VtChSurfaceWireframeTypeNone = 0,
        
        VtChSurfaceWireframeTypeMajor = 1,
        
        VtChSurfaceWireframeTypeMajorAndMinor = 2,
    }
    
    /// <summary>
    /// VtChNoDisplay is 0, and the other members are single bits from 1 to 32, so they combine with
    /// OR; for example, DisplayPlot | LayoutPlot = 3. OR-ing VtChNoDisplay into any value leaves
    /// that value unchanged.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1CB-1032-11CF-8411-00AA0042CB33")]
    public enum VtChUpdateFlags {
        
        VtChNoDisplay = 0,
        
        VtChDisplayPlot = 1,
        
        VtChLayoutPlot = 2,
        
        VtChDisplayLegend = 4,
        
        VtChLayoutLegend = 8,
        
        VtChLayoutSeries = 16,
        
        VtChPositionSection = 32,
    }
    
    /// <summary>
    /// ComImportAttribute makes this a managed declaration of a COM class. Creating it with new
    /// asks COM to create the object registered under this GUID, and TypeLibTypeAttribute(2) is
    /// FCanCreate. ClassInterfaceType.None stops the runtime from generating a class interface, so
    /// callers reach the object only through the interfaces it lists.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("9BA79C61-7403-11CE-840F-00AA0042CB33")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class VtColorClass : IVcColor, VtColor {
        
        /// <summary>
        /// extern together with MethodImplOptions.InternalCall means there is no managed body: the
        /// runtime forwards the call to the COM object. DispId 5 is the id used when the call goes
        /// through IDispatch, and the three components are passed by value as short.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        public virtual extern void Set([System.Runtime.InteropServices.InAttribute()] short Red, [System.Runtime.InteropServices.InAttribute()] short Green, [System.Runtime.InteropServices.InAttribute()] short Blue);
    }
    
    /// <summary>
    /// Null is 0 here, as in several enums below, so a default-initialized field of this type holds
    /// the Null member.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1D7-1032-11CF-8411-00AA0042CB33")]
    public enum VtDcType {
        
        VtDcTypeNull = 0,
        
        VtDcTypeDisplay = 1,
        
        VtDcTypePrinter = 2,
        
        VtDcTypeMetafile = 3,
    }
    
    /// <summary>
    /// The hidden Gradient value, at 2, is still accepted like the two visible ones.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B4-1032-11CF-8411-00AA0042CB33")]
    public enum VtFillStyle {
        
        VtFillStyleNull = 0,
        
        VtFillStyleBrush = 1,
        
        [System.Runtime.InteropServices.TypeLibVarAttribute(((short)(64)))]
        VtFillStyleGradient = 2,
    }
    
    /// <summary>
    /// These two values are single bits above those used by VtFontStyle (1, 2, 4), and they combine
    /// with each other by OR: StrikeThrough | Underline = 768. No member is 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1A3-1032-11CF-8411-00AA0042CB33")]
    public enum VtFontEffect {
        
        VtFontEffectStrikeThrough = 256,
        
        VtFontEffectUnderline = 512,
    }
    
    /// <summary>
    /// The values are bits that combine by OR; for example, Bold | Italic = 3 and all three
    /// together = 7. No member is 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1A2-1032-11CF-8411-00AA0042CB33")]
    public enum VtFontStyle {
        
        VtFontStyleBold = 1,
        
        VtFontStyleItalic = 2,
        
        VtFontStyleOutline = 4,
    }
    
    /// <summary>
    /// The values are sequential from 0, so they cannot be combined like the bit-valued enums
    /// above.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1A5-1032-11CF-8411-00AA0042CB33")]
    public enum VtFrameStyle {
        
        VtFrameStyleNull = 0,
        
        VtFrameStyleSingleLine = 1,
        
        VtFrameStyleDoubleLine = 2,
        
        VtFrameStyleThickInner = 3,
        
        VtFrameStyleThickOuter = 4,
    }
    
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1AF-1032-11CF-8411-00AA0042CB33")]
    public enum VtGradientStyle {
        
        VtGradientStyleHorizontal = 0,
        
        VtGradientStyleVertical = 1,
        
        VtGradientStyleRectangle = 2,
        
        VtGradientStyleOval = 3,
    }
    
    /// <summary>
    /// Left is 0, Right is 1 and Center is 2, so the numeric order does not follow visual position.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1CD-1032-11CF-8411-00AA0042CB33")]
    public enum VtHorizontalAlignment {
        
        VtHorizontalAlignmentLeft = 0,
        
        VtHorizontalAlignmentRight = 1,
        
        VtHorizontalAlignmentCenter = 2,
        
        VtHorizontalAlignmentFill = 3,
        
        VtHorizontalAlignmentFlush = 4,
    }
    
    /// <summary>
    /// VtMarkerStyleCount is 16, the number of members before it, including the Null member at 15.
    /// A loop from 0 up to the count therefore also visits VtMarkerStyleNull.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1C9-1032-11CF-8411-00AA0042CB33")]
    public enum VtMarkerStyle {
        
        VtMarkerStyleDash = 0,
        
        VtMarkerStylePlus = 1,
        
        VtMarkerStyleX = 2,
        
        VtMarkerStyleStar = 3,
        
        VtMarkerStyleCircle = 4,
        
        VtMarkerStyleSquare = 5,
        
        VtMarkerStyleDiamond = 6,
        
        VtMarkerStyleUpTriangle = 7,
        
        VtMarkerStyleDownTriangle = 8,
        
        VtMarkerStyleFilledCircle = 9,
        
        VtMarkerStyleFilledSquare = 10,
        
        VtMarkerStyleFilledDiamond = 11,
        
        VtMarkerStyleFilledUpTriangle = 12,
        
        VtMarkerStyleFilledDownTriangle = 13,
        
        VtMarkerStyle3dBall = 14,
        
        VtMarkerStyleNull = 15,
        
        VtMarkerStyleCount = 16,
    }
    
    /// <summary>
    /// The values run from 0 to 15 without gaps, and unlike the marker and chart-type enums there
    /// is no count member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A9C1E0C0-F509-11CF-A635-00A0C903B29D")]
    public enum VtMousePointer {
        
        VtMousePointerDefault = 0,
        
        VtMousePointerArrow = 1,
        
        VtMousePointerCross = 2,
        
        VtMousePointerIbeam = 3,
        
        VtMousePointerIcon = 4,
        
        VtMousePointerSize = 5,
        
        VtMousePointerSizeNESW = 6,
        
        VtMousePointerSizeNS = 7,
        
        VtMousePointerSizeNWSE = 8,
        
        VtMousePointerSizeWE = 9,
        
        VtMousePointerUpArrow = 10,
        
        VtMousePointerHourGlass = 11,
        
        VtMousePointerNoDrop = 12,
        
        VtMousePointerArrowHourGlass = 13,
        
        VtMousePointerArrowQuestion = 14,
        
        VtMousePointerSizeAll = 15,
    }
    
    /// <summary>
    /// Horizontal is 0, so a default-initialized field of this type is horizontal.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1CF-1032-11CF-8411-00AA0042CB33")]
    public enum VtOrientation {
        
        VtOrientationHorizontal = 0,
        
        VtOrientationVertical = 1,
        
        VtOrientationUp = 2,
        
        VtOrientationDown = 3,
    }
    
    /// <summary>
    /// This enum and the next number their three members from 0 to 2.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1AE-1032-11CF-8411-00AA0042CB33")]
    public enum VtPenCap {
        
        VtPenCapButt = 0,
        
        VtPenCapRound = 1,
        
        VtPenCapSquare = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1AD-1032-11CF-8411-00AA0042CB33")]
    public enum VtPenJoin {
        
        VtPenJoinMiter = 0,
        
        VtPenJoinRound = 1,
        
        VtPenJoinBevel = 2,
    }
    
    /// <summary>
    /// The values run from 0 to 9, and Null is at 0, so a default-initialized field of this type
    /// holds the Null member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1AC-1032-11CF-8411-00AA0042CB33")]
    public enum VtPenStyle {
        
        VtPenStyleNull = 0,
        
        VtPenStyleSolid = 1,
        
        VtPenStyleDashed = 2,
        
        VtPenStyleDotted = 3,
        
        VtPenStyleDashDot = 4,
        
        VtPenStyleDashDotDot = 5,
        
        VtPenStyleDitted = 6,
        
        VtPenStyleDashDit = 7,
        
        VtPenStyleDashDitDit = 8,
        
        VtPenStyleNative = 9,
    }
    
    /// <summary>
    /// This enum and the next two are hidden in the type library. The order in which the attributes
    /// are written has no effect.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B2-1032-11CF-8411-00AA0042CB33")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum VtPictureMapType {
        
        VtPictureMapTypeActual = 0,
        
        VtPictureMapTypeFitted = 1,
        
        VtPictureMapTypeStretched = 2,
        
        VtPictureMapTypeTiled = 3,
        
        VtPictureMapTypeCropFitted = 4,
        
        VtPictureMapTypeHorizontalTile = 5,
        
        VtPictureMapTypeVerticalTile = 6,
    }
    
    /// <summary>
    /// The two options are bits 1 and 2, which combine into 3. No member is 0.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B1-1032-11CF-8411-00AA0042CB33")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum VtPictureOption {
        
        VtPictureOptionNoSizeHeader = 1,
        
        VtPictureOptionTextAsCurves = 2,
    }
    
    /// <summary>
    /// Null is 0, and the other four picture types are 1 to 4.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1B0-1032-11CF-8411-00AA0042CB33")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum VtPictureType {
        
        VtPictureTypeNull = 0,
        
        VtPictureTypeBitmap = 1,
        
        VtPictureTypeVector = 2,
        
        VtPictureTypeBMP = 3,
        
        VtPictureTypeWMF = 4,
    }
    
    /// <summary>
    /// This enum and the next are hidden. Portrait and Actual are 0, so those are the
    /// default-initialized values.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1D3-1032-11CF-8411-00AA0042CB33")]
    public enum VtPrintOrientation {
        
        VtPrintOrientationPortrait = 0,
        
        VtPrintOrientationLandscape = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1D1-1032-11CF-8411-00AA0042CB33")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public enum VtPrintScaleType {
        
        VtPrintScaleTypeActual = 0,
        
        VtPrintScaleTypeFitted = 1,
        
        VtPrintScaleTypeStretched = 2,
    }
    
    /// <summary>
    /// Perspective is 0, so a default-initialized field of this type holds that member.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A899E1CA-1032-11CF-8411-00AA0042CB33")]
    public enum VtProjectionType {
        
        VtProjectionTypePerspective = 0,
        
        VtProjectionTypeOblique = 1,
        
        VtProjectionTypeOrthogonal = 2,
        
        VtProjectionTypeFrontal = 3,
        
        VtProjectionTypeOverhead = 4,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1AA-1032-11CF-8411-00AA0042CB33")]
    public enum VtShadowStyle {
        
        VtShadowStyleNull = 0,
        
        VtShadowStyleDrop = 1,
    }
    
    /// <summary>
    /// This enum is hidden in the type library, and None is 0.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("A899E1CC-1032-11CF-8411-00AA0042CB33")]
    public enum VtSmoothingType {
        
        VtSmoothingTypeNone = 0,
        
        VtSmoothingTypeQuadraticBSpline = 1,
        
        VtSmoothingTypeCubicBSpline = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1BD-1032-11CF-8411-00AA0042CB33")]
    public enum VtSortType {
        
        VtSortTypeNone = 0,
        
        VtSortTypeAscending = 1,
        
        VtSortTypeDescending = 2,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1D5-1032-11CF-8411-00AA0042CB33")]
    public enum VtTextLengthType {
        
        VtTextLengthTypeVirtual = 0,
        
        VtTextLengthTypeDevice = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1D4-1032-11CF-8411-00AA0042CB33")]
    public enum VtTextOutputType {
        
        VtTextOutputTypeHardware = 0,
        
        VtTextOutputTypePolygon = 1,
    }
    
    [System.Runtime.InteropServices.GuidAttribute("A899E1CE-1032-11CF-8411-00AA0042CB33")]
    public enum VtVerticalAlignment {
        
        VtVerticalAlignmentTop = 0,
        
        VtVerticalAlignmentBottom = 1,
        
        VtVerticalAlignmentCenter = 2,
    }
    
    /// <summary>
    /// This class follows the same pattern as VtColorClass: it is a creatable COM class reached
    /// only through its listed interfaces, and new creates the object registered under this GUID.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("508D02E7-90FC-11CE-86B3-444553540000")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(2)))]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class WeightingClass : IVcWeighting, Weighting {
        
        /// <summary>
        /// Both parameters use the two weighting enums declared above. An enum parameter can hold
        /// any int that is cast to it, and this extern body performs no check before the call
        /// reaches COM. DispId 3 identifies the method for callers that go through IDispatch.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        public virtual extern void Set([System.Runtime.InteropServices.InAttribute()] VtChPieWeightBasis Basis, [System.Runtime.InteropServices.InAttribute()] VtChPieWeightStyle Style);
    }
    
    /// <summary>
    /// TypeLibType 4304 is FDispatchable | FNonExtensible | FDual | FHidden (4096 + 128 + 64 + 16).
    /// With no InterfaceTypeAttribute, the runtime treats this interface as dual and binds early
    /// calls by vtable slot in declaration order. Members must therefore not be reordered, inserted
    /// or removed. DefaultMemberAttribute names ChartData as the default member for late-bound
    /// access.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Reflection.DefaultMemberAttribute("ChartData")]
    [System.Runtime.InteropServices.GuidAttribute("3B3FF0A7-80F7-11D0-87CD-00A0C903B29D")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4304)))]
    public interface _DMSChart {
        
        /// <summary>
        /// DispId -552 is the standard OLE dispatch id for an about box, and
        /// TypeLibFuncAttribute(64) is TypeLibFuncFlags.FHidden, which hides this method in the
        /// type library.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        void AboutBox();
        
        /// <summary>
        /// DispId -550 is the standard OLE dispatch id for Refresh.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-550)]
        void Refresh();
        
        /// <summary>
        /// The DispIds in this interface are not contiguous (49, 50, 52, 53, 56, 57, 59, 1552).
        /// Each id must be kept exactly as declared, because late-bound callers find members by
        /// these numbers, not by their position.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        void EditPaste();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        void EditCopy();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        void Layout();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        void ToDefaults();
        
        /// <summary>
        /// All five arguments are [In] shorts passed by value. An enum value such as
        /// VtChPartTypeAxis needs an explicit (short) cast to be passed as part.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        void SelectPart([System.Runtime.InteropServices.InAttribute()] short part, [System.Runtime.InteropServices.InAttribute()] short index1, [System.Runtime.InteropServices.InAttribute()] short index2, [System.Runtime.InteropServices.InAttribute()] short index3, [System.Runtime.InteropServices.InAttribute()] short index4);
        
        /// <summary>
        /// This method returns its results through five out parameters, in the same order and of
        /// the same types that SelectPart takes. The values it reads can therefore be passed
        /// directly back to SelectPart.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        void GetSelectedPart(out short part, out short index1, out short index2, out short index3, out short index4);
        
        /// <summary>
        /// The point comes in as two int coordinates, and the result fills the same five short out
        /// values as GetSelectedPart. A part found this way can be handed to SelectPart without
        /// conversion.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        void TwipsToChartPart([System.Runtime.InteropServices.InAttribute()] int xVal, [System.Runtime.InteropServices.InAttribute()] int yVal, out short part, out short index1, out short index2, out short index3, out short index4);
        
        /// <summary>
        /// DispId 1552 stands well apart from the other ids in this interface, and like them it
        /// must stay as declared for IDispatch callers.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1552)]
        void OLEDrag();
    }
}
