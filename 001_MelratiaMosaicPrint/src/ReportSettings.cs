using System;
using System.Collections.Generic;
using System.Windows;

namespace Melratia.Mosaic.Print
{
	/// <summary>
	/// Report Settings
	/// </summary>
	public class ReportSettings
	{
		#region ***Construction***
		/// <summary>
		/// Initializes a new instance of the <see cref="ReportSettings"/> class.
		/// </summary>
		public ReportSettings()
		{
			// Page numbers, including the adjacent page numbers, are shown by default.
			this.ShowPageNumbers = true;
			this.ShowAdiacentPageNumbers = true;
			// Labels is always non-null and can only be replaced from inside this class; callers
			// fill the existing dictionary.
			this.Labels = new Dictionary<string, string>();
			// The default treats no page region as empty, so every page is kept unless a caller
			// supplies its own test.
			this.IsPageEmpty = r => false;
		}
		#endregion
		#region ***Properties***
		/// <summary>
		/// Gets or sets a value indicating whether [show page numbers].
		/// </summary>
		/// <value>
		/// 	<c>true</c> if [show page numbers]; otherwise, <c>false</c>.
		/// </value>
		public bool ShowPageNumbers
		{
			get;
			set;
		}

		/// <summary>
		/// Gets or sets a value indicating whether [show adiacent page numbers].
		/// </summary>
		/// <value>
		/// 	<c>true</c> if [show adiacent page numbers]; otherwise, <c>false</c>.
		/// </value>
		public bool ShowAdiacentPageNumbers
		{
			get;
			set;
		}

		/// <summary>
		/// Gets or sets the header.
		/// </summary>
		/// <value>
		/// The header.
		/// </value>
		public FrameworkElement Header
		{
			get;
			set;
		}

		/// <summary>
		/// Gets or sets the footer.
		/// </summary>
		/// <value>
		/// The footer.
		/// </value>
		public FrameworkElement Footer
		{
			get;
			set;
		}

		/// <summary>
		/// Gets the labels.
		/// </summary>
		/// <value>
		/// The labels.
		/// </value>
		public IDictionary<string, string> Labels
		{
			get;
			private set;
		}

		/// <summary>
		/// Gets or sets the is page empty.
		/// </summary>
		/// <value>
		/// The is page empty.
		/// </value>
		public Func<Rect, bool> IsPageEmpty
		{
			get;
			set;
		}

		#endregion
	}
}
