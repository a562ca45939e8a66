using System.Runtime.InteropServices;

namespace MSChartLib
{
	/// <summary>
	/// The color interface that VtColorClass implements. Its GUID is the class's with the first
	/// group one less, as for the other IVc interfaces.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("9BA79C60-7403-11CE-840F-00AA0042CB33")]
	public interface IVcColor
	{
		/// <summary>
		/// The Set method assigns the red, green and blue parts of a color.
		/// </summary>
		[DispId(5)]
		void Set([In] short Red, [In] short Green, [In] short Blue);
	}

	/// <summary>
	/// The chart's event source interface. It declares no events, so MSChartClass implements none.
	/// </summary>
	[ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface _DMSChartEvents_Event
	{
	}

	/// <summary>
	/// The chart control; <c>new MSChart()</c> creates an MSChartClass.
	/// </summary>
	[ComVisible(true), ComImport, Guid("3B3FF0A7-80F7-11D0-87CD-00A0C903B29D"), CoClass(typeof(MSChartClass))]
	public interface MSChart : _DMSChart, _DMSChartEvents_Event
	{
	}

	/// <summary>
	/// A data point, as IVcDataPoints returns it. The library declares no class for it.
	/// </summary>
	[ComVisible(true), ComImport, Guid("2F6DD6A4-95E5-11CE-86B3-444553540000")]
	public interface DataPoint : IVcDataPoint
	{
	}

	/// <summary>
	/// A label, as IVcLabels returns it. The library declares neither a class nor an IVc interface
	/// for it, so this GUID is a new one written here, not the control's.
	/// </summary>
	[ComVisible(true), ComImport, Guid("CA956D7A-A620-4D08-A376-F3967DCC3ABB")]
	public interface Label
	{
	}

	[ComVisible(true), ComImport, Guid("EBF97E22-731F-11CE-840F-00AA0042CB33"), CoClass(typeof(LCoorClass))]
	public interface LCoor : IVcLCoor
	{
	}

	[ComVisible(true), ComImport, Guid("62B9A400-B93D-11CE-8410-00AA0042CB33"), CoClass(typeof(LabelsClass))]
	public interface Labels : IVcLabels
	{
	}

	[ComVisible(true), ComImport, Guid("95C52B60-83B1-11CE-BECC-00AA0042CB33"), CoClass(typeof(LegendClass))]
	public interface Legend : IVcLegend
	{
	}

	[ComVisible(true), ComImport, Guid("CD9EFA60-AA40-11CE-840F-00AA0042CB33"), CoClass(typeof(LightSourceClass))]
	public interface LightSource : IVcLightSource
	{
	}

	[ComVisible(true), ComImport, Guid("6FE35CC0-CE50-11CE-8410-00AA0042CB33"), CoClass(typeof(LightSourcesClass))]
	public interface LightSources : IVcLightSources
	{
	}

	[ComVisible(true), ComImport, Guid("0AA0FE20-912A-11CE-86B3-444553540000"), CoClass(typeof(SeriesClass))]
	public interface Series : IVcSeries
	{
	}

	[ComVisible(true), ComImport, Guid("C14E8B60-AE2B-11CE-840F-00AA0042CB33"), CoClass(typeof(SeriesCollectionClass))]
	public interface SeriesCollection : IVcSeriesCollection
	{
	}

	[ComVisible(true), ComImport, Guid("C82141A0-7571-11CE-840F-00AA0042CB33"), CoClass(typeof(TitleClass))]
	public interface Title : IVcTitle
	{
	}

	[ComVisible(true), ComImport, Guid("21645F62-90F0-11CE-86B3-444553540000"), CoClass(typeof(View3dClass))]
	public interface View3d : IVcView3d
	{
	}

	[ComVisible(true), ComImport, Guid("9BA79C60-7403-11CE-840F-00AA0042CB33"), CoClass(typeof(VtColorClass))]
	public interface VtColor : IVcColor
	{
	}

	[ComVisible(true), ComImport, Guid("508D02E6-90FC-11CE-86B3-444553540000"), CoClass(typeof(WeightingClass))]
	public interface Weighting : IVcWeighting
	{
	}
}
