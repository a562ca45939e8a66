using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Reflection;
using System.Collections;

namespace MSChartLib
{
	/// <summary>
	/// Contains information about a specified data point. To obtain the list of data points
	/// refer to the ChartDataPoints part.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("2F6DD6A4-95E5-11CE-86B3-444553540000")]
	public interface IVcDataPoint
	{
		/// <summary>
		/// The ResetCustom method resets the selected data point to the appearance specified by the
		/// Chart control's automatic settings.
		/// </summary>
		[DispId(7)]
		void ResetCustom();
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(8)]
		void Select();
	}

	/// <summary>
	/// The DataPointLabel part controls display of the text that appears near a point in a chart
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("2F6DD6A2-95E5-11CE-86B3-444553540000"), DefaultMember("_Text")]
	public interface IVcDataPointLabel
	{
		/// <summary>
		/// The ResetCustomLabel method resets the location of the selected data point label to
		/// the appearance specified by the Chart control's automatic settings.
		/// </summary>
		[DispId(13)]
		void ResetCustomLabel();
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(14)]
		void Select();
	}

	/// <summary>
	/// The DataPoints collection contains all of the data points in the currently selected row or column.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("C20E5260-B06F-11CE-840F-00AA0042CB33")]
	public interface IVcDataPoints : IEnumerable
	{
		/// <summary>
		/// DispId -4 is the COM DISPID_NEWENUM slot, and the custom marshaler turns the control's
		/// IEnumVARIANT into a .NET IEnumerator, so foreach over the collection works. The "new"
		/// keyword hides IEnumerable.GetEnumerator so this COM-bound version is the one called
		/// through the interface. The marshaler's assembly-qualified name must resolve on the
		/// running framework, or the first enumeration fails.
		/// </summary>
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// The Item collection property uses an index to return a point in the DataPoints collection.
		/// </summary>
		[DispId(2), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		DataPoint get__Item(short Index);
	}

	/// <summary>
	/// Footnote corresponds to the Chart control's footnote.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("4F053F00-8396-11CE-BECC-00AA0042CB33"), DefaultMember("_Text")]
	public interface IVcFootnote
	{
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(7), PreserveSig]
		void Select();
	}

	/// <summary>
	/// The LCoor object describes a location in chart coordinates.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("EBF97E22-731F-11CE-840F-00AA0042CB33")]
	public interface IVcLCoor
	{
		/// <summary>
		/// The Set method assigns values to an LCoor object, which specifies a location in chart
		/// coordinates.
		/// </summary>
		[DispId(3)]
		void Set(int X, int Y);
	}

	/// <summary>
	/// The Labels collection contains all of the labels in a row or column.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("62B9A400-B93D-11CE-8410-00AA0042CB33")]
	public interface IVcLabels : IEnumerable
	{
		/// <summary>
		/// Same DISPID_NEWENUM enumerator as on DataPoints; the custom marshaler adapts
		/// IEnumVARIANT so foreach over the labels works.
		/// </summary>
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// The Item collection property uses an index to return a label in a Chart control.
		/// </summary>
		[DispId(0)]
		Label get_Item(short LabelIndex);
	}

	/// <summary>
	/// The Legend corresponds to the Chart control's legend.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("95C52B60-83B1-11CE-BECC-00AA0042CB33")]
	public interface IVcLegend
	{
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(5), PreserveSig]
		void Select();
	}

	/// <summary>
	/// A LightSource object describes a location and intensity for a light source in an RGB chart.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("CD9EFA60-AA40-11CE-840F-00AA0042CB33"), DefaultMember("_Intensity")]
	public interface IVcLightSource
	{
		/// <summary>
		/// The Set method assigns values to a LightSource object, which describes a location
		/// and intensity for a light source in an RGB chart.
		/// </summary>
		[DispId(5)]
		void Set(float X, float Y, float Z, float Intensity);
	}

	/// <summary>
	/// A LightSources collection contains all the LightSource objects for an RGB chart.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("6FE35CC0-CE50-11CE-8410-00AA0042CB33")]
	public interface IVcLightSources : IEnumerable
	{
		/// <summary>
		/// Enumerates the light sources through DISPID_NEWENUM. Removing an entry while a foreach
		/// over this collection is still running leaves the result up to the control, so collect
		/// indexes first and remove afterwards.
		/// </summary>
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// The Add method adds a LightSource to an RGB chart.
		/// </summary>
		[DispId(2)]
		LightSource Add(float X, float Y, float Z, float Intensity);
		/// <summary>
		/// The Remove method removes the specified LightSource from the LightSources collection.
		/// </summary>
		[DispId(3)]
		void Remove(short Index);
		/// <summary>
		/// The Item collection property uses an index to return a LightSource in a LightSources
		/// collection.
		/// </summary>
		[DispId(4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		LightSource get__Item(short Index);
	}

	/// <summary>
	/// This object defines the attributes for a data series.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("0AA0FE20-912A-11CE-86B3-444553540000")]
	public interface IVcSeries
	{
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(16)]
		void Select();
		/// <summary>
		/// The specified chart type
		/// </summary>
		[DispId(18)]
		VtChSeriesType get_TypeByChartType(VtChChartType chartType);
	}

	/// <summary>
	/// This is a collection of all the data series for a chart.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("C14E8B60-AE2B-11CE-840F-00AA0042CB33")]
	public interface IVcSeriesCollection : IEnumerable
	{
		/// <summary>
		/// DISPID_NEWENUM enumerator for the series, marshaled to IEnumerator so foreach works.
		/// Count is declared as a method here rather than a property, so callers must write Count()
		/// with parentheses.
		/// </summary>
		[DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		new IEnumerator GetEnumerator();
		/// <summary>
		/// Count returns the number of data series in a Series Collection. For backward compatible
		/// data charts, Count returns the number of columns of data. Series.
		/// </summary>
		[DispId(1)]
		int Count();
		/// <summary>
		/// The Item collection property uses an index to return a series in a Series Collection.
		/// </summary>
		[DispId(2), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		Series get__Item(short Index);
	}

	/// <summary>
	/// Title corresponds to the Chart control's title.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("C82141A0-7571-11CE-840F-00AA0042CB33"), DefaultMember("_Text")]
	public interface IVcTitle
	{
		/// <summary>
		/// The Select method selects a chart part.
		/// </summary>
		[DispId(7), PreserveSig]
		void Select();
	}

	/// <summary>
	/// This object defines various aspects of a 3-D chart's appearance.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("21645F62-90F0-11CE-86B3-444553540000")]
	public interface IVcView3d
	{
		/// <summary>
		/// The Set method assigns the rotation and elevation values to a View3d object describing
		/// the 3-D state of a chart.
		/// </summary>
		[DispId(4)]
		void Set(float Rotation, float Elevation);
	}

	/// <summary>
	/// The Weighting object describes the weighting of slices in a pie chart.
	/// </summary>
	[ComVisible(true), ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("508D02E6-90FC-11CE-86B3-444553540000")]
	public interface IVcWeighting
	{
		/// <summary>
		/// The Set method assigns the values to a Weighting object, which describes the weighting
		/// of slices in a pie chart.
		/// </summary>
		[DispId(3)]
		void Set(VtChPieWeightBasis Basis, VtChPieWeightStyle Style);
	}

	/// <summary>
	/// Represents the Microsoft Chart ActiveX control.  Use this control to add charts to Microsoft
	/// Access forms, Visual Basic applications, or World Wide Web pages.
	/// </summary>
	[ComVisible(true), ComImport, Guid("31291E80-728C-11CF-93D5-0020AF99504A"), System.Reflection.DefaultMember("ChartData"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("MSChartLib._DMSChartEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
	public class MSChartClass : _DMSChart, MSChart, _DMSChartEvents_Event
	{
		/// <summary>
		/// Every member of this class is an extern InternalCall. The runtime routes each call
		/// through the COM object by its DispId, so a changed DispId sends the call to a different
		/// control member. A negative DispId such as -552 is a standard OLE dispatch id, not one
		/// the chart defines.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern void AboutBox();
		/// <summary>
		/// DispId -550 is the standard OLE Refresh id. It repaints the control immediately instead
		/// of waiting for the next paint message.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-550)]
		public virtual extern void Refresh();
		/// <summary>
		/// EditPaste and EditCopy sit in the chart's own DispId range (49 and 50), unlike the
		/// standard negative ids above. Declared order here does not matter; only the DispId
		/// chooses the member.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(49)]
		public virtual extern void EditPaste();
		/// <summary>
		/// Copies the chart through the control's own clipboard handling, so this is called on the
		/// COM object rather than through .NET clipboard APIs.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(50)]
		public virtual extern void EditCopy();
		/// <summary>
		/// Layout makes the control recompute its internal layout, so positions read afterwards
		/// reflect the current data and settings.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(52)]
		public virtual extern void Layout();
		/// <summary>
		/// Resets the chart to its defaults through the control. Any appearance set earlier through
		/// this wrapper is lost.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(53)]
		public virtual extern void ToDefaults();
		/// <summary>
		/// The part argument and the four indexes are 16-bit shorts, so a value outside
		/// -32768..32767 cannot be passed. Which index slots are read depends on the chart part
		/// chosen.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(56)]
		public virtual extern void SelectPart(short part, short index1, short index2, short index3, short index4);
		/// <summary>
		/// All five out values are written by the control. Indexes that the selected part does not
		/// use are still returned and should not be relied on.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(57)]
		public virtual extern void GetSelectedPart(out short part, out short index1, out short index2, out short index3, out short index4);
		/// <summary>
		/// xVal and yVal are in twips, 1440 per inch, so at 96 DPI one pixel is 15 twips. For
		/// example, pixel (100, 40) is passed as (1500, 600). The hit part and its indexes come
		/// back through the out shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(59)]
		public virtual extern void TwipsToChartPart(int xVal, int yVal, out short part, out short index1, out short index2, out short index3, out short index4);
		/// <summary>
		/// Starts an OLE drag with the chart as the source. The OLEDragConstants setting decides
		/// whether drags also start automatically on mouse down.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1552)]
		public virtual extern void OLEDrag();
	}

	/// <summary>
	/// This is a creatable coclass for LCoor. Its GUID differs from the IVcLCoor interface GUID in
	/// the last digit of the first group, so the two must not be swapped.
	/// </summary>
	[ComVisible(true), ComImport, Guid("EBF97E23-731F-11CE-840F-00AA0042CB33"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class LCoorClass : IVcLCoor, LCoor
	{
		/// <summary>
		/// X and Y are 32-bit ints in chart coordinates. The DispId must match IVcLCoor.Set (3),
		/// because the class implements that interface with the same call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void Set(int X, int Y);
	}

	/// <summary>
	/// Coclass for the Labels collection. It lists IEnumerable again so its own extern
	/// GetEnumerator satisfies both the .NET interface and IVcLabels.
	/// </summary>
	[ComVisible(true), ComImport, Guid("62B9A401-B93D-11CE-8410-00AA0042CB33"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class LabelsClass : IVcLabels, Labels, IEnumerable
	{
		/// <summary>
		/// Uses the same DISPID_NEWENUM slot and custom marshaler as the interface declaration. The
		/// two must stay identical or enumeration through the class and through the interface will
		/// behave differently.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// DispId 0 is DISPID_VALUE, the default member, so late-bound callers can index the
		/// collection directly. The index is a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
		public virtual extern Label get_Item(short LabelIndex);
	}

	/// <summary>
	/// Coclass for Legend. Its Select keeps PreserveSig to match IVcLegend, so a failing HRESULT
	/// from the control is not turned into an exception here.
	/// </summary>
	[ComVisible(true), ComImport, Guid("95C52B61-83B1-11CE-BECC-00AA0042CB33"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class LegendClass : IVcLegend, Legend
	{
		/// <summary>
		/// PreserveSig together with a void return means any HRESULT the control reports is
		/// discarded, and a failed Select raises no exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void Select();
	}

	/// <summary>
	/// DefaultMember _Intensity matches IVcLightSource, so late-bound reads of the object itself go
	/// to intensity.
	/// </summary>
	[ComVisible(true), ComImport, Guid("CD9EFA61-AA40-11CE-840F-00AA0042CB33"), DefaultMember("_Intensity"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class LightSourceClass : IVcLightSource, LightSource
	{
		/// <summary>
		/// All four values are single-precision floats. Intensity is passed in the same call as the
		/// position, so one Set call updates both together.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
		public virtual extern void Set(float X, float Y, float Z, float Intensity);
	}

	/// <summary>
	/// Coclass for LightSources. Add, Remove and Item take or return the collection's own objects
	/// through the DispIds 2, 3 and 4 listed here.
	/// </summary>
	[ComVisible(true), ComImport, Guid("6FE35CC1-CE50-11CE-8410-00AA0042CB33"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class LightSourcesClass : IVcLightSources, LightSources, IEnumerable
	{
		/// <summary>
		/// Same DISPID_NEWENUM enumerator declaration as on IVcLightSources; keep the two in step.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// Add returns the new LightSource proxy. The caller holds a COM reference to it until that
		/// reference is released.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
		public virtual extern LightSource Add(float X, float Y, float Z, float Intensity);
		/// <summary>
		/// Index is a short. Any valid index range or base is decided by the control, not by this
		/// wrapper.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
		public virtual extern void Remove(short Index);
		/// <summary>
		/// Hidden indexer behind the Item property. Indexes are 16-bit, the same as Remove.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern LightSource get__Item(short Index);
	}

	/// <summary>
	/// Coclass for Series. Its DispIds 16 and 18 must match IVcSeries.
	/// </summary>
	[ComVisible(true), ComImport, Guid("0AA0FE21-912A-11CE-86B3-444553540000"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class SeriesClass : IVcSeries, Series
	{
		/// <summary>
		/// Marks this series as the selected chart part.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(16)]
		public virtual extern void Select();
		/// <summary>
		/// Returns the series type this series would take under the given chart type, as the
		/// VtChSeriesType the control supplies.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(18)]
		public virtual extern VtChSeriesType get_TypeByChartType(VtChChartType chartType);
	}

	/// <summary>
	/// Coclass for SeriesCollection. Count returns a 32-bit int, but get__Item takes a short, so
	/// indexes above 32767 cannot be addressed.
	/// </summary>
	[ComVisible(true), ComImport, Guid("C14E8B61-AE2B-11CE-840F-00AA0042CB33"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class SeriesCollectionClass : IVcSeriesCollection, SeriesCollection, IEnumerable
	{
		/// <summary>
		/// DISPID_NEWENUM enumerator, marshaled the same way as on IVcSeriesCollection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		public virtual extern IEnumerator GetEnumerator();
		/// <summary>
		/// Declared as a method call rather than a property, matching the interface declaration.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
		public virtual extern int Count();
		/// <summary>
		/// Hidden Item accessor; the index is a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(2), TypeLibFunc(TypeLibFuncFlags.FHidden)]
		public virtual extern Series get__Item(short Index);
	}

	/// <summary>
	/// Coclass for Title. DefaultMember _Text matches IVcTitle.
	/// </summary>
	[ComVisible(true), ComImport, Guid("C82141A1-7571-11CE-840F-00AA0042CB33"), DefaultMember("_Text"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class TitleClass : IVcTitle, Title
	{
		/// <summary>
		/// PreserveSig with a void return means an error HRESULT from Select is ignored instead of
		/// thrown.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
		public virtual extern void Select();
	}

	/// <summary>
	/// Coclass for View3d. Rotation and elevation are given in one Set call.
	/// </summary>
	[ComVisible(true), ComImport, Guid("21645F63-90F0-11CE-86B3-444553540000"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class View3dClass : IVcView3d, View3d
	{
		/// <summary>
		/// Both angles are floats. How they are read depends on the chart's AngleUnit setting
		/// (degrees, radians or grads) as the control applies it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
		public virtual extern void Set(float Rotation, float Elevation);
	}

	/// <summary>
	/// Options for the OLEDrag property.
	/// </summary>
	[ComVisible(true), Guid("D8898460-742F-11CF-8AEA-00AA00C00905")]
	public enum OLEDragConstants
	{
		/// <summary>
		/// (0) Chart doesn't support drag source operations for OLE 2.0.
		/// </summary>
		chOLEDragManual = 0,
		/// <summary>
		/// (1) Chart initiates a drag operation whenever a mouse down event occurs over a data
		/// point, datalabel, axis header, axis label, legend, footnote or title.
		/// </summary>
		chOLEDragAutomatic = 1,
	}

	/// <summary>
	/// Options for the OLEDragDrop property.
	/// </summary>
	[ComVisible(true), Guid("D8898461-742F-11CF-8AEA-00AA00C00905")]
	public enum OLEDropConstants
	{
		/// <summary>
		/// (0) Chart does not initiate drop target operations for OLE 2.0.
		/// </summary>
		chOLEDropNone = 0,
		/// <summary>
		/// (1) Chart does not automatically perform OLE drop operations; it simply passes the
		/// dragged object to the calling application through the drop event when another application
		/// drags over or drops into a Chart control.
		/// </summary>
		chOLEDropManual = 1,
		/// <summary>
		/// (2) Chart automatically responds to drag events when any object is dragged over or
		/// dropped into a Chart.
		/// </summary>
		chOLEDropAutomatic = 2,
	}

	/// <summary>
	/// Options for the AngleUnit property.
	/// </summary>
	[ComVisible(true), Guid("A899E1BE-1032-11CF-8411-00AA0042CB33")]
	public enum VtAngleUnits
	{
		/// <summary>
		/// (0) Degrees
		/// </summary>
		VtAngleUnitsDegrees = 0,
		/// <summary>
		/// (1) Radians
		/// </summary>
		VtAngleUnitsRadians = 1,
		/// <summary>
		/// (2) Grads
		/// </summary>
		VtAngleUnitsGrads = 2,
	}

	/// <summary>
	/// Options for the BorderStyle property.
	/// </summary>
	[ComVisible(true), Guid("D5785960-EDED-11CF-A635-00A0C903B29D")]
	public enum VtBorderStyle
	{
		/// <summary>
		/// (0) None
		/// </summary>
		VtBorderStyleNone = 0,
		/// <summary>
		/// (1) Fixed Single
		/// </summary>
		VtBorderStyleFixedSingle = 1,
	}

	/// <summary>
	/// Options for the Hatch property.
	/// </summary>
	[ComVisible(true), Guid("A899E1A9-1032-11CF-8411-00AA0042CB33")]
	public enum VtBrushHatches
	{
		/// <summary>
		/// (0) Horizontal Hatching
		/// </summary>
		VtBrushHatchHorizontal = 0,
		/// <summary>
		/// (1) Vertical Hatching
		/// </summary>
		VtBrushHatchVertical = 1,
		/// <summary>
		/// (2) Downward Diagonal Hatching
		/// </summary>
		VtBrushHatchDownDiagonal = 2,
		/// <summary>
		/// (3) Upward Diagonal Hatching
		/// </summary>
		VtBrushHatchUpDiagonal = 3,
		/// <summary>
		/// (4) Cross Hatch
		/// </summary>
		VtBrushHatchCross = 4,
		/// <summary>
		/// (5) Diagonal Perpendicular Intersections
		/// </summary>
		VtBrushHatchDiagonalCross = 5,
		/// <summary>
		/// (6) Number of Defined Hatches
		/// </summary>
		VtBrushHatchCount = 6,
	}

	/// <summary>
	/// Options for the Pattern property.
	/// </summary>
	[ComVisible(true), Guid("A899E1A8-1032-11CF-8411-00AA0042CB33")]
	public enum VtBrushPatterns
	{
		/// <summary>
		/// (0) 94 Percent Dark Pattern
		/// </summary>
		VtBrushPattern94Percent = 0,
		/// <summary>
		/// (1) 88 Percent Dark Pattern
		/// </summary>
		VtBrushPattern88Percent = 1,
		/// <summary>
		/// (2) 75 Percent Dark Pattern
		/// </summary>
		VtBrushPattern75Percent = 2,
		/// <summary>
		/// (3) 50 Percent Dark Pattern
		/// </summary>
		VtBrushPattern50Percent = 3,
		/// <summary>
		/// (4) 25 Percent Dark Pattern
		/// </summary>
		VtBrushPattern25Percent = 4,
		/// <summary>
		/// (5) Thick Horizontal Pattern
		/// </summary>
		VtBrushPatternBoldHorizontal = 5,
		/// <summary>
		/// (6) Thick Vertical Pattern
		/// </summary>
		VtBrushPatternBoldVertical = 6,
		/// <summary>
		/// (7) Thick Downward Diagonal Pattern
		/// </summary>
		VtBrushPatternBoldDownDiagonal = 7,
		/// <summary>
		/// (8) Thick Upward Diagonal Pattern
		/// </summary>
		VtBrushPatternBoldUpDiagonal = 8,
		/// <summary>
		/// (9) Small Check Pattern
		/// </summary>
		VtBrushPatternChecks = 9,
		/// <summary>
		/// (10) Weaved Pattern
		/// </summary>
		VtBrushPatternWeave = 10,
		/// <summary>
		/// (11) Horizontal Line Pattern
		/// </summary>
		VtBrushPatternHorizontal = 11,
		/// <summary>
		/// (12) Vertical Line Pattern
		/// </summary>
		VtBrushPatternVertical = 12,
		/// <summary>
		/// (13) Downward Diagonal Line Pattern
		/// </summary>
		VtBrushPatternDownDiagonal = 13,
		/// <summary>
		/// (14) Upward Diagonal Line Pattern
		/// </summary>
		VtBrushPatternUpDiagonal = 14,
		/// <summary>
		/// (15) Small Cross Hatch
		/// </summary>
		VtBrushPatternGrid = 15,
		/// <summary>
		/// (16) Angled Cross Hatch
		/// </summary>
		VtBrushPatternTrellis = 16,
		/// <summary>
		/// (17) Dark/Light Angled Cross Hatch
		/// </summary>
		VtBrushPatternInvertedTrellis = 17,
		/// <summary>
		/// (18) Number of Defined Patterns
		/// </summary>
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		VtBrushPatternCount = 18,
	}

	/// <summary>
	/// Options for the Style property.
	/// </summary>
	[ComVisible(true), Guid("A899E1A6-1032-11CF-8411-00AA0042CB33")]
	public enum VtBrushStyle
	{
		/// <summary>
		/// (0) No Fill
		/// </summary>
		VtBrushStyleNull = 0,
		/// <summary>
		/// (1) Solid Brush Style
		/// </summary>
		VtBrushStyleSolid = 1,
		/// <summary>
		/// (2) Pattern Brush Style
		/// </summary>
		VtBrushStylePattern = 2,
		/// <summary>
		/// (3) Hatched Brush Style
		/// </summary>
		VtBrushStyleHatched = 3,
	}

	/// <summary>
	/// Options for the AxisID property.
	/// </summary>
	[ComVisible(true), Guid("A899E1B6-1032-11CF-8411-00AA0042CB33")]
	public enum VtChAxisId
	{
		/// <summary>
		/// (0) Horizontal Axis
		/// </summary>
		VtChAxisIdX = 0,
		/// <summary>
		/// (1) Left Vertical Axis
		/// </summary>
		VtChAxisIdY = 1,
		/// <summary>
		/// (2) Right Vertical Axis
		/// </summary>
		VtChAxisIdY2 = 2,
		/// <summary>
		/// (3) Depth Axis
		/// </summary>
		VtChAxisIdZ = 3,
		/// <summary>
		/// (4) No Axis
		/// </summary>
		VtChAxisIdNone = 4,
	}

	/// <summary>
	/// Options for the Style property.
	/// </summary>
	[ComVisible(true), Guid("A899E1B7-1032-11CF-8411-00AA0042CB33")]
	public enum VtChAxisTickStyle
	{
		/// <summary>
		/// (0) None
		/// </summary>
		VtChAxisTickStyleNone = 0,
		/// <summary>
		/// (1) Center
		/// </summary>
		VtChAxisTickStyleCenter = 1,
		/// <summary>
		/// (2) Inside
		/// </summary>
		VtChAxisTickStyleInside = 2,
		/// <summary>
		/// (3) Outside
		/// </summary>
		VtChAxisTickStyleOutside = 3,
	}
}
