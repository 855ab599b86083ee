/*
 * Builds a 1600 by 2400 canvas with four positioned elements, lays it out once in the constructor,
 * and passes it with one shared ReportSettings to PrintManager for both printing and preview. Main
 * creates the Application, checks StampaPossibile, and only then runs a PrintPreview window whose
 * context is this Program, which calls back into Print and GetPreviewPages.
 */
using System;
using System.Collections.Generic;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;
using System.Windows.Shapes;
using Mosaic.Designer.Resources.My.Resources;

namespace Melratia.Mosaic.Print.Example
{
	/// <summary>
	/// Shows a canvas larger than one page in the print preview, and prints it from there.
	/// </summary>
	public class Program : IPrintOperations
	{
		private readonly PrintManager printManager = new PrintManager();
		private readonly ReportSettings reportSettings = new ReportSettings();
		/// <summary>
		/// The fixed Width and Height are the exact values the constructor measures and arranges
		/// with.
		/// </summary>
		private readonly Canvas canvas = new Canvas { Width = 1600, Height = 2400, Background = Brushes.White };

		public Program()
		{
			AddShape(new Ellipse { Width = 300, Height = 300, Fill = Brushes.SteelBlue }, 50, 50);
			AddShape(new Rectangle { Width = 500, Height = 200, Fill = Brushes.Orange }, 1000, 300);
			AddShape(new Ellipse { Width = 400, Height = 250, Fill = Brushes.SeaGreen }, 200, 1500);
			AddShape(new TextBlock { Text = "Mosaic", FontSize = 120 }, 900, 2100);

			// Print and GetPrintPreview copy the canvas at its laid out size.
			canvas.Measure(new Size(canvas.Width, canvas.Height));
			canvas.Arrange(new Rect(0, 0, canvas.Width, canvas.Height));
		}

		/// <summary>
		/// Offsets are from the canvas's top-left corner; for example, the TextBlock at 900, 2100
		/// sits in the lower right.
		/// </summary>
		private void AddShape(UIElement shape, double left, double top)
		{
			Canvas.SetLeft(shape, left);
			Canvas.SetTop(shape, top);
			canvas.Children.Add(shape);
		}

		public void Print()
		{
			printManager.Print("Mosaic example", canvas, reportSettings);
		}

		public IEnumerable<UIElement> GetPreviewPages()
		{
			return printManager.GetPrintPreview(canvas, reportSettings);
		}

		[STAThread]
		public static void Main()
		{
			var application = new Application();
			var program = new Program();
			// When StampaPossibile is false, Main shows the error and returns before Run, so no
			// preview window opens.
			if (!program.printManager.StampaPossibile)
			{
				MessageBox.Show(Labels.PrinterError, "Error", MessageBoxButton.OK, MessageBoxImage.Hand);
				return;
			}
			var preview = new PrintPreview();
			preview.SetPreviewContext(program);
			application.Run(preview);
		}
	}
}
