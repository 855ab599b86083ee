/*
 * Contract for sending output to the printer and producing preview pages.
 */
using System.Collections.Generic;
using System.Windows;

namespace Melratia.Mosaic.Print
{
    public interface IPrintOperations
    {
        void Print();
        IEnumerable<UIElement> GetPreviewPages();
    }
}
