using System;
using System.Collections.Generic;
using System.Linq;
using System.Printing;
using System.Windows;
using System.Windows.Annotations;
using System.Windows.Annotations.Storage;
using System.Windows.Controls;
using System.Windows.Documents;
using System.Windows.Media;
using System.Windows.Shapes;
using System.Windows.Xps;
using Melratia.Mosaic.ComPlc;
using Melratia.Mosaic.Print.Paginators;
using Mosaic.Designer.Resources.My.Resources;

namespace Melratia.Mosaic.Print
{
    /// <summary>
    /// Classe per la stampa
    /// </summary>
    public class PrintManager
    {
		/// <summary>
		/// printDialog
		/// </summary>
		System.Windows.Controls.PrintDialog printDialog = new System.Windows.Controls.PrintDialog();

		/// <summary>
		/// printableArea
		/// </summary>
		Size printableArea = Size.Empty;

		/// <summary>
		/// Initializes a new instance of the <see cref="PrintManager"/> class.
		/// </summary>
		public PrintManager()
		{
			// Any failure while querying the local print server leaves printing disabled instead
			// of propagating out of the constructor.
			try {
				LocalPrintServer localPrintServer = new LocalPrintServer();

				// Call GetPrintQueues() with the local and connections enumerated flags to retreive 
				PrintQueueCollection installedPrinters = localPrintServer.GetPrintQueues(new EnumeratedPrintQueueTypes[] { EnumeratedPrintQueueTypes.Local, EnumeratedPrintQueueTypes.Connections });

				// Both local queues and network connections count, so a machine with only shared
				// printers still reports installed printers.
				HasInstalledPrinters = installedPrinters.Any();
				installedPrinters.Dispose();

				// The dialog starts on the default queue and its default ticket, so printing works
				// without the user ever opening the settings dialog.
				if (HasInstalledPrinters) {
					printDialog.PrintTicket = localPrintServer.DefaultPrintQueue.DefaultPrintTicket;
					printDialog.PrintQueue = localPrintServer.DefaultPrintQueue;
					StampaPossibile = true;
				}
				else {
					StampaPossibile = false;
				}
			}
			catch {
				// Nothing is shown; the only outward effect is StampaPossibile becoming false.
				StampaPossibile = false;
			}
		}

		/// <summary>
		/// Gets a value indicating whether this instance has installed printers.
		/// </summary>
		/// <value>
		///   <c>true</c> if this instance has installed printers; otherwise, <c>false</c>.
		/// </value>
		public bool HasInstalledPrinters {
			get;
			private set;
		}

		/// <summary>
		/// Gets a value indicating whether [stampa possibile].
		/// </summary>
		/// <value>
		/// 	<c>true</c> if [stampa possibile]; otherwise, <c>false</c>.
		/// </value>
		public bool StampaPossibile {
			get;
			private set;
		}
		/// <summary>
		/// Definisce le impostazioni di stampa
		/// </summary>
		/// <returns></returns>
		public Pedrica DefinePrintSettings()
		{
			// EsitoDialogo reports whether the user confirmed the dialog; EsitoCambio reports
			// whether the printable area size differs from before.
			Pedrica outInfo;
			outInfo.EsitoDialogo = false;
			outInfo.EsitoCambio = false;
			double oldWidth;
			double oldHeight;
			try {
				// Reading the printable area can throw when no usable queue is set, so zero stands
				// in as the previous size for the comparison below.
				oldWidth = printDialog.PrintableAreaWidth;
				oldHeight = printDialog.PrintableAreaHeight;
			}
			catch {
				oldWidth = 0.0;
				oldHeight = 0.0;
			}
			try {
				double newWidth;
				double newHeight;
				bool? result = printDialog.ShowDialog();
				if (result.HasValue && result.Value) {
					outInfo.EsitoDialogo = true;
				}
				else {
					outInfo.EsitoDialogo = false;
				}

				// This block runs even when the dialog was cancelled, so a readable printable area
				// re-enables printing regardless of the dialog result.
				try {
					newWidth = printDialog.PrintableAreaWidth;
					newHeight = printDialog.PrintableAreaHeight;
					StampaPossibile = true;
					// Only the size is compared; a change of printer with identical dimensions
					// reports no change.
					if (oldWidth == newWidth && oldHeight == newHeight) {
						outInfo.EsitoCambio = false;
					}
					else {
						outInfo.EsitoCambio = true;
					}

					// The cached area also depends on header and footer, so it is cleared after
					// every dialog, changed or not.
					this.InvalidatePrintableArea();
				}
				catch {
					newWidth = 0.0;
					newHeight = 0.0;
					StampaPossibile = false;
					MessageBox.Show(Labels.PrinterError, "Error", MessageBoxButton.OK, MessageBoxImage.Hand);
				}
			}
			catch {
				StampaPossibile = false;
				MessageBox.Show(Labels.PrinterError, "Error", MessageBoxButton.OK, MessageBoxImage.Hand);
			}

			return outInfo;
		}

		/// <summary>
		/// Invalidates the cached printable area so that it is recalculated the next time it is requested.
		/// </summary>
		private void InvalidatePrintableArea()
		{
			this.printableArea = Size.Empty;
		}

		/// <summary>
		/// Gets the printable area.
		/// </summary>
		/// <param name="reportSettings">The report settings.</param>
		/// <returns></returns>
		public Size GetPrintableArea(ReportSettings reportSettings)
		{
			// Size.Empty is the "not computed" marker; a failed computation leaves it empty, so
			// the next call retries.
			if (printableArea == Size.Empty) {
				try {
					PrintTicket pt = printDialog.PrintTicket;
					PrintCapabilities capabilities = this.printDialog.PrintQueue.GetPrintCapabilities(pt);
					PageImageableArea imageableArea = capabilities.PageImageableArea;

					// Calculate content size = printable area adjusted by header and footer height.
					double width = imageableArea.ExtentWidth;
					double height = imageableArea.ExtentHeight;

					// Remove header from the printable height.
					string headerVisualXaml = VisualPaginator.GetHeaderXaml(reportSettings);
					// Header and footer are measured at the full imageable width, and their
					// heights come off the usable height. Example: 1000 high, header 60, footer 40
					// gives 900.
					if (!string.IsNullOrEmpty(headerVisualXaml)) {
						double headerHeight = VisualPaginator.GetVisualElementHeight(headerVisualXaml, width);
						height -= headerHeight;
					}

					// Remove footer from the printable height.
					string footerVisualXaml = VisualPaginator.GetFooterXaml(reportSettings);
					if (!string.IsNullOrEmpty(footerVisualXaml)) {
						double footerHeight = VisualPaginator.GetVisualElementHeight(footerVisualXaml, width);
						height -= footerHeight;
					}

					printableArea = new Size(width, height);
				}
				catch {
					StampaPossibile = false;
					this.printableArea = Size.Empty;
				}
			}
			return printableArea;
		}

		/// <summary>
		/// Stampa 
		/// </summary>
		/// <param name="jobDescription"></param>
		/// <param name="element"></param>
		/// <param name="reportSettings"></param>
		public void Print(string jobDescription, Canvas element, ReportSettings reportSettings)
		{
			try {
				PrintTicket pt = printDialog.PrintTicket;
				PrintCapabilities capabilities = printDialog.PrintQueue.GetPrintCapabilities(pt);
				DrawingVisual diagram = new DrawingVisual();
				using (DrawingContext diagramContext = diagram.RenderOpen()) {
					// The canvas is copied at its current rendered size, so it must have been laid
					// out; an unmeasured canvas has zero ActualWidth and ActualHeight and draws
					// nothing.
					Rect rect = new Rect() { X = 0, Y = 0, Width = element.ActualWidth, Height = element.ActualHeight };
					// With Stretch.None the brush keeps the canvas at 1:1 scale, so the paginator
					// sees real canvas coordinates.
					VisualBrush vb = new VisualBrush(element) { Stretch = Stretch.None, AlignmentX = AlignmentX.Right, AlignmentY = AlignmentY.Bottom };
					diagramContext.PushOpacityMask(System.Windows.Media.Brushes.White);
					diagramContext.DrawRectangle(vb, new Pen(System.Windows.Media.Brushes.Purple, 0.0), rect);
				}

				VisualPaginator paginator = new VisualPaginator(diagram, capabilities, reportSettings);
				try {
					printDialog.PrintDocument(paginator, jobDescription);
				}
				catch (Exception exception) {
					string msg1 = exception.Message;
					string msg2 = exception.StackTrace;
					// Only the first line of the stack trace is kept by splitting on carriage
					// return (char 13) and joining it to the message.
					string[] msg = msg2.Split(Convert.ToChar(13));
					string errorMsg = msg1 + msg[0];
					MessageBox.Show(errorMsg, "Exception", MessageBoxButton.OK);
				}
			}
			catch {
				// Failures outside the print call itself, such as reading capabilities, disable
				// printing and are shown to the user as a printer error.
				StampaPossibile = false;
				MessageBox.Show(Labels.PrinterError, "Error", MessageBoxButton.OK, MessageBoxImage.Hand);
			}
		}

		/// <summary>
		/// Gets the print preview.
		/// </summary>
		/// <param name="element">The element.</param>
		/// <param name="reportSettings">The report settings.</param>
		/// <returns></returns>
		public IEnumerable<UIElement> GetPrintPreview(Canvas element, ReportSettings reportSettings)
		{
			PrintTicket pt = printDialog.PrintTicket;
			PrintCapabilities capabilities = printDialog.PrintQueue.GetPrintCapabilities(pt);
			DrawingVisual diagram = new DrawingVisual();
			using (DrawingContext diagramContext = diagram.RenderOpen()) {
				Rect rect = new Rect() { X = 0, Y = 0, Width = element.ActualWidth, Height = element.ActualHeight };
				VisualBrush vb = new VisualBrush(element) { Stretch = Stretch.None, AlignmentX = AlignmentX.Right, AlignmentY = AlignmentY.Bottom };
				diagramContext.PushOpacityMask(System.Windows.Media.Brushes.White);
				diagramContext.DrawRectangle(vb, new Pen(System.Windows.Media.Brushes.Purple, 0.0), rect);
			}

			VisualPaginator paginator = new VisualPaginator(diagram, capabilities, reportSettings);

			// Previews are drawn at half size. Example: an 800 x 1000 page gives a 384 x 480
			// thumbnail after the 0.96 factor.
			const double Ratio = 0.5;
			var pages = new List<UIElement>();
			for (int i = 0; i < paginator.PageCount; i++) {
				DocumentPage page = paginator.GetPage(i);
				// The margin is all zeros, so it has no effect on the size or placement of the
				// thumbnail.
				Thickness margin = default(Thickness);
				// The brush is cloned so each thumbnail holds its own brush rather than sharing it
				// with the paginator's page visual.
				VisualBrush brush = new VisualBrush(page.Visual) { Opacity = 1.0, Stretch = Stretch.Uniform }.Clone();
				Border border = new Border {
					HorizontalAlignment = HorizontalAlignment.Center,
					VerticalAlignment = VerticalAlignment.Center,
					Margin = new Thickness(10.0 * Ratio),
					Background = System.Windows.Media.Brushes.White,
					BorderBrush = System.Windows.Media.Brushes.DarkGray,
					BorderThickness = new Thickness(1.0),
					Child = new Rectangle {
						Width = (page.Size.Width * 0.96 - (margin.Left + margin.Right)) * Ratio,
						Height = (page.Size.Height * 0.96 - (margin.Top + margin.Bottom)) * Ratio,
						Margin = new Thickness(margin.Left * Ratio, margin.Top * Ratio, margin.Right * Ratio, margin.Bottom * Ratio),
						Fill = brush
					}
				};
				pages.Add(border);
			}
			return pages;
		}
    }
}
