/*
 * Cuts one large drawing into a grid of printable pages and serves them to WPF printing as a
 * DocumentPaginator. The constructor does all layout up front: it measures the header and footer
 * templates, subtracts their heights from the imageable area to get the tile size, counts rows and
 * columns from the drawing's bounds, and renders each kept tile into its own DrawingVisual.
 * GetPage copies a stored tile, stacks the header above it and the footer below it, then raises
 * PageCreated. Before parsing, header and footer XAML is filled with the page's number, the page
 * total and the numbers of its grid neighbours.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Printing;
using System.Security;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Documents;
using System.Windows.Markup;
using System.Windows.Media;
using System.Windows.Threading;
using Mosaic.Designer.Resources.My.Resources;
using Melratia.Mosaic.Print.Utils;

namespace Melratia.Mosaic.Print.Paginators
{
    public class VisualPaginator : DocumentPaginator
    {
        private const string DRAWING_VISUAL_NULL_MESSAGE = "Drawing Visual Source is null";
        /// <summary>
        /// Read once from the print capabilities. Its origin places every drawn element, and its
        /// extent sets the page size and the tile width.
        /// </summary>
        private PageImageableArea pageImageableArea;
        private Size pageContentSize;
        private readonly Pen FramePen;
        /// <summary>
        /// The imageable area in page coordinates, given to every DocumentPage as both its bleed
        /// box and its content box.
        /// </summary>
        private readonly Rect FrameRect;
        private int verticalPageCount;
        private int horizontalPageCount;
        /// <summary>
        /// Holds only kept tiles, in row-major order, so list index + 1 equals PageNumber. GetPage
        /// indexes it with a zero-based page number.
        /// </summary>
        private List<PageInfo> pageInfos;
        private IDocumentPaginatorSource _document;
        private DrawingVisual _drawingVisual;
        private readonly ReportSettings _reportSettings;
        /// <summary>
        /// Serialized XAML whose page markers are not yet replaced. It is null when no header is
        /// shown, which leaves HeaderHeight at 0.
        /// </summary>
        private string HeaderTemplate;
        private string FooterTemplate;
        private double HeaderHeight;
        private double FooterHeight;
        /// <summary>
        /// A single delegate shared by every DoEvents call.
        /// </summary>
        private static readonly DispatcherOperationCallback exitFrameCallback = ExitFrame;

        /// <summary>
        /// Position and content of one kept tile. Row and Column are grid coordinates, used to find
        /// the neighbouring pages for the header and footer markers.
        /// </summary>
        public class PageInfo
        {
            public int Row { get; set; }
            public int Column { get; set; }
            public DrawingVisual Page { get; set; }
            public bool IsEmpty { get; set; }
            public bool IsBorderPage { get; set; }
            public int PageNumber { get; set; }
        }

        /// <summary>
        /// Raised by GetPage after the header and footer are added, with the page's zero-based
        /// index.
        /// </summary>
        public event EventHandler<PageEventArgs> PageCreated = (s, e) => { };

        /// <summary>
        /// The delegate is copied to a local before the check, so a handler removed on another
        /// thread between the check and the call cannot cause a call on null.
        /// </summary>
        public void OnPageCreated(PageEventArgs e)
        {
            var eh = PageCreated;
            if (eh != null)
            {
                eh(this, e);
            }
        }

        /// <summary>
        /// Order matters here. The header and footer heights must be known before pageContentSize,
        /// and pageContentSize before the page counts, which divide the drawing's bounds by it.
        /// Example: extent height 1100 with header 40 and footer 60 leaves tiles 1000 high.
        /// </summary>
        public VisualPaginator(DrawingVisual source, PrintCapabilities capabilities, ReportSettings reportSettings)
        {
            _drawingVisual = source;
            pageImageableArea = capabilities.PageImageableArea;
            _reportSettings = reportSettings;
            FrameRect = new Rect(
                new Point(pageImageableArea.OriginWidth, pageImageableArea.OriginHeight),
                new Size(pageImageableArea.ExtentWidth, pageImageableArea.ExtentHeight));
            FramePen = new Pen(Brushes.Red, 1.0);

            HeaderTemplate = GetHeaderXaml(reportSettings);
            if (!string.IsNullOrEmpty(HeaderTemplate)) HeaderHeight = GetVisualElementHeight(HeaderTemplate, pageImageableArea.ExtentWidth);

            FooterTemplate = GetFooterXaml(reportSettings);
            if (!string.IsNullOrEmpty(FooterTemplate)) FooterHeight = GetVisualElementHeight(FooterTemplate, pageImageableArea.ExtentWidth);

            pageContentSize = new Size(pageImageableArea.ExtentWidth, pageImageableArea.ExtentHeight - HeaderHeight - FooterHeight);

            horizontalPageCount = GetHorizontalPageCount();
            verticalPageCount = GetVerticalPageCount();

            pageInfos = new List<PageInfo>();
            for (var r = 0; r < verticalPageCount; r++)
            {
                for (var c = 0; c < horizontalPageCount; c++)
                {
                    // Tile origin in source-drawing coordinates: column 2 with width 700 starts at
                    // x 1400.
                    var deltaX = c * pageContentSize.Width;
                    var deltaY = r * pageContentSize.Height;

                    var visual = new DrawingVisual();
                    var pageContentBounds = new Rect(deltaX, deltaY, pageContentSize.Width, pageContentSize.Height);
                    // Closing the context at the end of the using commits the drawing to
                    // visual.Drawing, which GetPage reads later.
                    using (var dc = visual.RenderOpen())
                    {
                        CreatePageVisual(pageContentBounds, _drawingVisual, dc);
                    }

                    // Only tiles on the outer ring of the grid are dropped when empty. An empty
                    // interior tile is kept, so the grid has no holes inside it. A dropped tile
                    // gets no page number, and its neighbours show no number pointing toward it.
                    var isEmpty = (r == 0 || r == verticalPageCount - 1 || c == 0 || c == horizontalPageCount - 1) && reportSettings.IsPageEmpty(pageContentBounds);
                    if (!isEmpty)
                    {
                        // PageNumber comes from the count of kept tiles, so numbers run 1, 2, 3
                        // with no gaps for dropped tiles. IsEmpty is evaluated again for each kept
                        // tile, so a kept interior tile can still be flagged empty.
                        pageInfos.Add(new PageInfo()
                        {
                            Column = c,
                            Row = r,
                            Page = visual,
                            PageNumber = pageInfos.Count + 1,
                            IsEmpty = reportSettings.IsPageEmpty(pageContentBounds),
                            IsBorderPage = r == 0 || r == verticalPageCount - 1 || c == 0 || c == horizontalPageCount - 1,
                        });
                    }
                }
            }
        }

        /// <summary>
        /// Maps one tile of the source onto the page. The translation moves the tile's top-left
        /// corner to the imageable origin. The clip is pushed after the transform, so its rectangle
        /// is given in source coordinates and keeps exactly that tile. Example: tile x 1400 and
        /// origin 48 give deltaX -1352.
        /// </summary>
        private void CreatePageVisual(Rect pageContentBounds, DrawingVisual source, DrawingContext dc)
        {
            var deltaX = pageImageableArea.OriginWidth - pageContentBounds.X;
            var deltaY = pageImageableArea.OriginHeight - pageContentBounds.Y;

            dc.PushOpacityMask(Brushes.White);
            dc.PushTransform(new TranslateTransform(deltaX, deltaY));
            dc.PushClip(new RectangleGeometry(pageContentBounds));

            dc.DrawDrawing(source.Drawing);
        }

        /// <summary>
        /// The grid starts at 0, so rows reach the drawing's bottom edge. Example: bottom at 2300,
        /// content height 900 gives Ceiling(2.56) = 3 rows.
        /// </summary>
        private int GetVerticalPageCount()
        {
            if (IsDrawingNotNull())
            {
                int pageCount = (int)Math.Ceiling(GetDrawingBounds().Bottom / pageContentSize.Height);
                return pageCount;
            }
            else
            {
                throw new NullReferenceException(DRAWING_VISUAL_NULL_MESSAGE);
            }
        }

        private Rect GetDrawingBounds()
        {
            return _drawingVisual.Drawing.Bounds;
        }

        protected virtual bool IsDrawingNotNull()
        {
            return _drawingVisual.Drawing != null;
        }

        /// <summary>
        /// pageNumber is zero-based and indexes pageInfos directly, while the header, footer and
        /// markers receive pageNumber + 1. A value outside 0..PageCount-1 throws from the list
        /// indexer.
        /// </summary>
        public override DocumentPage GetPage(int pageNumber)
        {
            // Forces a full garbage collection, waits for finalizers, and runs pending dispatcher
            // work before each page is built.
            GC.Collect();
            GC.WaitForPendingFinalizers();
            DoEvents();

            var pageVisual = new DrawingVisual();
            using (var dc = pageVisual.RenderOpen()) dc.DrawDrawing(pageInfos[pageNumber].Page.Drawing);
            // PageSize is the imageable extent, and FrameRect places the bleed box and content box
            // at the imageable origin within it.
            var page = new DocumentPage(pageVisual, PageSize, FrameRect, FrameRect);

            // The header must go in before the footer. InsertHeader shifts the page's whole
            // drawing down, and that would also move an already added footer. Both calls rewrite
            // this copy of the page visual, so the stored page stays as built for the next call.
            if (!string.IsNullOrEmpty(HeaderTemplate)) InsertHeader(pageNumber + 1, page);
            if (!string.IsNullOrEmpty(FooterTemplate)) InsertFooter(pageNumber + 1, page);

            OnPageCreated(new PageEventArgs(pageNumber));

            return page;
        }

        /// <summary>
        /// Runs a nested dispatcher loop until the queued Background-priority callback ends it, so
        /// every queued operation of higher priority runs first. If the frame ends before the
        /// callback has run, the pending callback is aborted so it is not left in the queue.
        /// </summary>
        private static void DoEvents()
        {
            var frame = new DispatcherFrame();
            var exitOperation = Dispatcher.CurrentDispatcher.BeginInvoke(DispatcherPriority.Background, exitFrameCallback, frame);
            Dispatcher.PushFrame(frame);
            if (exitOperation.Status != DispatcherOperationStatus.Completed)
            {
                exitOperation.Abort();
            }
        }

        private static object ExitFrame(object state)
        {
            // state is always the frame passed in by DoEvents. Setting Continue to false makes
            // PushFrame return.
            var frame = state as DispatcherFrame;
            frame.Continue = false;
            return null;
        }

        /// <summary>
        /// pageNumber is one-based here. Builds the header or footer for that page, taking marker
        /// values from the page's own number, the page count and the numbers of its four grid
        /// neighbours. A neighbour that is off the grid, or was dropped as an empty border tile,
        /// gets 0.
        /// </summary>
        private DrawingVisual CreateVisualFromString(int pageNumber, string visualString)
        {
            var visual = new DrawingVisual();
            using (var dc = visual.RenderOpen())
            {
                var currentPage = pageInfos[pageNumber - 1];
                // Row and Column pairs are unique among kept tiles, so SingleOrDefault finds at
                // most one match and does not throw here.
                var leftPageInfo = pageInfos.SingleOrDefault(pi => pi.Row == currentPage.Row && pi.Column == currentPage.Column - 1);
                var rightPageInfo = pageInfos.SingleOrDefault(pi => pi.Row == currentPage.Row && pi.Column == currentPage.Column + 1);
                var abovePageInfo = pageInfos.SingleOrDefault(pi => pi.Row == currentPage.Row - 1 && pi.Column == currentPage.Column);
                var underPageInfo = pageInfos.SingleOrDefault(pi => pi.Row == currentPage.Row + 1 && pi.Column == currentPage.Column);
                var leftPageNumber = leftPageInfo == null ? 0 : leftPageInfo.PageNumber;
                var rightPageNumber = rightPageInfo == null ? 0 : rightPageInfo.PageNumber;
                var abovePageNumber = abovePageInfo == null ? 0 : abovePageInfo.PageNumber;
                var underPageNumber = underPageInfo == null ? 0 : underPageInfo.PageNumber;
                var parsedVisualString = ParseVisualMarkers(visualString, _reportSettings, pageNumber, this.PageCount, rightPageNumber, leftPageNumber, abovePageNumber, underPageNumber);
                var visualElement = XamlReader.Parse(parsedVisualString) as FrameworkElement;

                // Controls tagged with these Uids are hidden when their neighbour is missing.
                // Hidden keeps their layout space, so the rest of the template does not move. For
                // right and left, only the page-number controls are checked, not arrow controls.
                var underPageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:underPageNumber]");
                if (underPageNumberTextBlock != null && underPageInfo == null) underPageNumberTextBlock.Visibility = Visibility.Hidden;
                var underArrowPageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:underArrowPageNumber]");
                if (underArrowPageNumberTextBlock != null && underPageInfo == null) underArrowPageNumberTextBlock.Visibility = Visibility.Hidden;

                var abovePageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:abovePageNumber]");
                if (abovePageNumberTextBlock != null && abovePageInfo == null) abovePageNumberTextBlock.Visibility = Visibility.Hidden;
                var aboveArrowPageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:aboveArrowPageNumber]");
                if (aboveArrowPageNumberTextBlock != null && abovePageInfo == null) aboveArrowPageNumberTextBlock.Visibility = Visibility.Hidden;

                var rightPageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:rightPageNumber]");
                if (rightPageNumberTextBlock != null && rightPageInfo == null) rightPageNumberTextBlock.Visibility = Visibility.Hidden;
                var leftPageNumberTextBlock = FindLogicalChild<ContentControl>(visualElement, c => c.Uid == "[cc:leftPageNumber]");
                if (leftPageNumberTextBlock != null && leftPageInfo == null) leftPageNumberTextBlock.Visibility = Visibility.Hidden;

                // The width is fixed to the imageable extent before sizing, the same width used
                // when HeaderHeight and FooterHeight were measured.
                visualElement.Width = pageImageableArea.ExtentWidth;
                UiUtil.UpdateSize(visualElement, pageImageableArea.ExtentWidth);

                // Stretch.None draws the element at its own size. The rectangle starts at the
                // imageable origin, so InsertHeader and InsertFooter move the result only through
                // transforms.
                dc.DrawRectangle(
                    new VisualBrush(visualElement) { Stretch = Stretch.None },
                    null,
                    new Rect(pageImageableArea.OriginWidth, pageImageableArea.OriginHeight, pageImageableArea.ExtentWidth, visualElement.ActualHeight));
            }
            return visual;
        }
        /// <summary>
        /// Searches the logical tree. It first checks all direct children of container for a T that
        /// passes evaluator, then recurses into each child in order, so a match among direct
        /// children wins over any deeper one. Returns null when nothing matches, including for a
        /// container with no children.
        /// </summary>
        private T FindLogicalChild<T>(DependencyObject container, Func<T, bool> evaluator) where T : DependencyObject
        {
            var children = LogicalTreeHelper.GetChildren(container).OfType<DependencyObject>().ToList();
            if (children.Any())
            {
                var matches = children.OfType<T>().ToList();
                if (matches.Any())
                {
                    var matchingMatch = matches.Where(evaluator).FirstOrDefault();
                    if (matchingMatch != null)
                    {
                        return matchingMatch;
                    }
                }
                foreach (var child in children)
                {
                    var match = FindLogicalChild<T>(child, evaluator);
                    if (match != null)
                    {
                        return match;
                    }
                }
            }
            return default(T);
        }

        public static double GetVisualElementHeight(string visualString, double imageableAreaExtentWidth)
        {
            if (string.IsNullOrEmpty(visualString)) return 0;
            var visualElement = XamlReader.Parse(visualString) as FrameworkElement;
            visualElement.Width = imageableAreaExtentWidth;
            UiUtil.UpdateSize(visualElement, imageableAreaExtentWidth);
            return visualElement.ActualHeight;
        }
        /// <summary>
        /// Moves the page's existing drawing down by HeaderHeight and draws the header at the
        /// imageable origin, in the strip that frees up. It then re-renders the page's visual with
        /// the combined group. Example: HeaderHeight 40 and origin 48 put the tile's top at 88.
        /// </summary>
        protected virtual void InsertHeader(int pageNumber, DocumentPage documentPage)
        {
            var addedDrawings = CreateVisualFromString(pageNumber, HeaderTemplate).Drawing;
            var originalDrawings = ((DrawingVisual)documentPage.Visual).Drawing;
            originalDrawings.Transform = new TranslateTransform(0, HeaderHeight);
            var newDrawings = new DrawingGroup();
            newDrawings.Children.Add(originalDrawings);
            newDrawings.Children.Add(addedDrawings);

            var originalVisual = ((DrawingVisual)documentPage.Visual);
            using (var dc = originalVisual.RenderOpen())
            {
                dc.DrawDrawing(newDrawings);
                dc.Close();
            }
        }

        /// <summary>
        /// Places the footer directly under the content area. Its drawing starts at the imageable
        /// origin, and the shift of HeaderHeight plus the content height moves it below the tile.
        /// Example: header 40 and content 1000 put the footer at origin + 1040. The page's drawing
        /// is not shifted here, so a header added earlier keeps its offset.
        /// </summary>
        protected virtual void InsertFooter(int pageNumber, DocumentPage documentPage)
        {
            var addedDrawings = CreateVisualFromString(pageNumber, FooterTemplate).Drawing;
            var deltaY = HeaderHeight + pageContentSize.Height;
            addedDrawings.Transform = new TranslateTransform(0, deltaY);
            var newDrawings = new DrawingGroup();
            newDrawings.Children.Add(((DrawingVisual)documentPage.Visual).Drawing);
            newDrawings.Children.Add(addedDrawings);

            var originalVisual = ((DrawingVisual)documentPage.Visual);
            using (var dc = originalVisual.RenderOpen())
            {
                dc.DrawDrawing(newDrawings);
                dc.Close();
            }
        }

        /// <summary>
        /// Always true, because every page is laid out in the constructor.
        /// </summary>
        public override bool IsPageCountValid
        {
            get
            {
                return true;
            }
        }

        /// <summary>
        /// Counts kept tiles only; empty border tiles that were dropped are not pages.
        /// </summary>
        public override int PageCount
        {
            get
            {
                return pageInfos.Count;
            }
        }

        /// <summary>
        /// The setter ignores assignments, so every page is the size of the imageable extent, not
        /// the full paper size.
        /// </summary>
        public sealed override Size PageSize
        {
            get
            {
                return new Size(pageImageableArea.ExtentWidth, pageImageableArea.ExtentHeight);
            }
            set { }
        }

        public override IDocumentPaginatorSource Source
        {
            get { return _document; }
        }

        /// <summary>
        /// Columns reach the drawing's right edge starting from x 0. Example: right edge 1500 and
        /// tile width 700 give Ceiling(2.14) = 3 columns.
        /// </summary>
        private int GetHorizontalPageCount()
        {
            if (IsDrawingNotNull())
            {
                int pageCount = (int)Math.Ceiling(GetDrawingBounds().Right / pageContentSize.Width);
                return pageCount;
            }
            else
            {
                throw new NullReferenceException(DRAWING_VISUAL_NULL_MESSAGE);
            }
        }

        /// <summary>
        /// A custom header wins. Otherwise the default template is used when either page-number
        /// option is on. Null means no header: no header space is reserved and InsertHeader is not
        /// called.
        /// </summary>
        public static string GetHeaderXaml(ReportSettings reportSettings)
        {
            if (reportSettings.Header != null)
            {
                return XamlWriter.Save(reportSettings.Header);
            }
            else if (reportSettings.ShowAdiacentPageNumbers || reportSettings.ShowPageNumbers)
            {
                return XamlWriter.Save(new DefaultHeaderTemplate());
            }
            return null;
        }

        /// <summary>
        /// Makes the same choice as for the header, using the footer setting and the default footer
        /// template.
        /// </summary>
        public static string GetFooterXaml(ReportSettings reportSettings)
        {
            if (reportSettings.Footer != null)
            {
                return XamlWriter.Save(reportSettings.Footer);
            }
            else if (reportSettings.ShowAdiacentPageNumbers || reportSettings.ShowPageNumbers)
            {
                return XamlWriter.Save(new DefaultFooterTemplate());
            }
            return null;
        }

        /// <summary>
        /// A neighbour number of 0 stands for a missing neighbour and is written into the text as
        /// 0; CreateVisualFromString then hides the matching controls. Numbers are formatted with
        /// the invariant culture, so the output does not depend on the current culture.
        /// </summary>
        public static string ParseVisualMarkers(string visual, ReportSettings reportSettings, int currentPageNumber, int totalPagesCount, int rightPageNumber, int leftPageNumber, int abovePageNumber, int underPageNumber)
        {
            var result = visual
                .Replace("[@Page]", Labels.Pagina)
                .Replace("[@CurrentPageNumber]", currentPageNumber.ToString(CultureInfo.InvariantCulture))
                .Replace("[@TotalPagesCount]", totalPagesCount.ToString(CultureInfo.InvariantCulture))
                .Replace("[@RightPageNumber]", rightPageNumber.ToString(CultureInfo.InvariantCulture))
                .Replace("[@LeftPageNumber]", leftPageNumber.ToString(CultureInfo.InvariantCulture))
                .Replace("[@UnderPageNumber]", underPageNumber.ToString(CultureInfo.InvariantCulture))
                .Replace("[@AbovePageNumber]", abovePageNumber.ToString(CultureInfo.InvariantCulture))
                ;

            // Label keys are filled only on page 1 and removed on all other pages. This runs after
            // the page markers are replaced. Values are escaped, as they go into XAML.
            foreach (var label in reportSettings.Labels)
            {
                if (currentPageNumber == 1)
                {
                    result = result.Replace(label.Key, SecurityElement.Escape(label.Value));
                }
                else
                {
                    result = result.Replace(label.Key, "");
                }
            }

            return result;
        }
    }

    /// <summary>
    /// Carries the zero-based page index that GetPage received.
    /// </summary>
    public class PageEventArgs : EventArgs
    {
        public int PageNumber { get; private set; }
        public PageEventArgs(int pageNumber)
        {
            PageNumber = pageNumber;
        }
    }
}
