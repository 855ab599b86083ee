using System.Windows;
using System.Windows.Controls;
using Mosaic.Designer.Resources.My.Resources;

namespace Melratia.Mosaic.Print
{
	/// <summary>
	/// Classe PrintPreview
	/// </summary>
	public partial class PrintPreview
	{
		/// <summary>
		/// Print operations providing preview pages and printing.
		/// </summary>
		private IPrintOperations operations;

		/// <summary>
		/// Specialized data source with designer time capabilities for labels.
		/// </summary>
		public Labels UILabels
		{
			// Every window exposes the same shared label instance for binding.
			get
			{
				return _labels;
			}
		}

		/// <summary>
		/// resource labels.
		/// </summary>
		private static Labels _labels = new Labels();


		/// <summary>
		/// Initializes a new instance of the <see cref="PrintPreview"/> class.
		/// </summary>
		public PrintPreview()
		{
			InitializeComponent();
		}

		/// <summary>
		/// Sets the preview context.
		/// </summary>
		/// <param name="operations">The operations.</param>
		public void SetPreviewContext(IPrintOperations operations)
		{
			// The pages are read once here; later changes to the settings or the canvas do not
			// show until this is called again.
			this.operations = operations;
			this.host.ItemsSource = this.operations.GetPreviewPages();
		}

		/// <summary>
		/// Handles the Click event of the Print control.
		/// </summary>
		/// <param name="sender">The source of the event.</param>
		/// <param name="e">The <see cref="System.Windows.RoutedEventArgs"/> instance containing the event data.</param>
		private void OnPrintClick(object sender, RoutedEventArgs e)
		{
			// Requires SetPreviewContext to have been called first, otherwise operations is null.
			this.operations.Print();
		}
	}
}
