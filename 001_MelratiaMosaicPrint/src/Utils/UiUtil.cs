/*
 * Lays out an element at a given width by briefly hosting it in a Viewbox, measured and arranged
 * against a fixed 2000-unit height.
 */
using System.Windows;
using System.Windows.Controls;

namespace Melratia.Mosaic.Print.Utils
{
	/// <summary>
	/// ***CLASSE DI UTILITY UiUtil***
	/// </summary>
	public class UiUtil
	{

		public static void UpdateSize(FrameworkElement element, double availableWidth)
		{
			Viewbox viewbox = new Viewbox { Child = element };
			viewbox.Measure(new Size(availableWidth, 2000.0));
			viewbox.Arrange(new Rect(0.0, 0.0, availableWidth, 2000.0));
			viewbox.UpdateLayout();
			// Detaching the element lets it be given another parent afterwards.
			viewbox.Child = null;
		}
	}
}
