namespace Melratia.Mosaic.Print.Paginators
{
	/// <summary>
	/// Default page footer, used when page numbers are shown and no custom footer is set.
	/// </summary>
	public partial class DefaultFooterTemplate
	{
		/// <summary>
		/// Initializes a new instance of the <see cref="DefaultFooterTemplate"/> class.
		/// </summary>
		public DefaultFooterTemplate()
		{
			InitializeComponent();
		}
	}
}
