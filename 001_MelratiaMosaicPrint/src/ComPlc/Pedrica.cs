namespace Melratia.Mosaic.ComPlc
{
	/// <summary>
	/// Esito della definizione delle impostazioni di stampa
	/// </summary>
	public struct Pedrica
	{
		/// <summary>
		/// The print dialog was confirmed.
		/// </summary>
		public bool EsitoDialogo;

		/// <summary>
		/// The printable area size changed.
		/// </summary>
		public bool EsitoCambio;
	}
}
