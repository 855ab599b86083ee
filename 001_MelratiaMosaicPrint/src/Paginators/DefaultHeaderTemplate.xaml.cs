namespace Melratia.Mosaic.Print.Paginators
{
	/// <summary>
	/// Default page header, used when page numbers are shown and no custom header is set.
	/// </summary>
	public partial class DefaultHeaderTemplate
	{
		/// <summary>
		/// Initializes a new instance of the <see cref="DefaultHeaderTemplate"/> class.
		/// </summary>
		public DefaultHeaderTemplate()
		{
			InitializeComponent();
		}
	}
}
