using System;
using MSChartLib;

/// <summary>
/// Creates the chart control, resets it, selects its title and prints the selection read back.
/// The control is created through COM, so this runs only where the chart control is registered.
/// </summary>
static class Program
{
	static int Main()
	{
		MSChart chart;
		try
		{
			chart = new MSChart();
		}
		catch (Exception e)
		{
			Console.Error.WriteLine("The chart control could not be created: it needs COM with the control registered. " + e.Message);
			return 1;
		}
		chart.ToDefaults();
		chart.SelectPart((short)VtChPartType.VtChPartTypeTitle, 0, 0, 0, 0);
		chart.GetSelectedPart(out short part, out short index1, out short index2, out short index3, out short index4);
		Console.WriteLine("Selected part {0} ({1}), indexes {2} {3} {4} {5}", part, (VtChPartType)part, index1, index2, index3, index4);
		return 0;
	}
}
