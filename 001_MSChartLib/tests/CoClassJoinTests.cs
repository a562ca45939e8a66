/*
 * Checks by reflection that every interface marked with CoClassAttribute in the library's assembly
 * is implemented by its class, shares the GUID of its IVc or _DMSChart base, and that the class
 * keeps each DispId its interfaces declare.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using MSChartLib;
using Xunit;

public class CoClassJoinTests
{
	[Fact]
	public void EachCoClassInterfaceJoinsItsClassWithMatchingGuidsAndDispIds()
	{
		var coClassInterfaces = typeof(MSChart).Assembly.GetTypes()
			.Where(t => t.IsInterface && t.IsDefined(typeof(CoClassAttribute), false)).ToList();
		// The count guards against an interface losing or gaining its CoClass attribute unnoticed.
		Assert.Equal(12, coClassInterfaces.Count);
		foreach (var coClassInterface in coClassInterfaces)
		{
			var coClass = ((CoClassAttribute)coClassInterface.GetCustomAttribute(typeof(CoClassAttribute))).CoClass;
			Assert.True(coClassInterface.IsAssignableFrom(coClass), coClass.Name + " does not implement " + coClassInterface.Name);
			// Single fails if no base or more than one base interface matches the name test.
			var baseInterface = coClassInterface.GetInterfaces().Single(i => i.Name.StartsWith("IVc") || i == typeof(_DMSChart));
			Assert.Equal(baseInterface.GUID, coClassInterface.GUID);
			foreach (var implemented in coClass.GetInterfaces())
			{
				var map = coClass.GetInterfaceMap(implemented);
				for (int i = 0; i < map.InterfaceMethods.Length; i++)
				{
					var onInterface = map.InterfaceMethods[i].GetCustomAttribute<DispIdAttribute>();
					var onClass = map.TargetMethods[i].GetCustomAttribute<DispIdAttribute>();
					// Interface methods without a DispId are skipped.
					if (onInterface != null)
						Assert.True(onClass != null && onClass.Value == onInterface.Value, coClass.Name + "." + map.TargetMethods[i].Name + " has another DispId than " + implemented.Name);
				}
			}
		}
	}
}
