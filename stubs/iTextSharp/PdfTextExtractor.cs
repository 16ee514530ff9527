// Stand-in for iTextSharp's text extraction (iTextSharp.text.pdf.parser): the text of one page, in the order
// the page draws it with line breaks where lines change, read through PdfPig.
using System;
using System.Text;
using UglyToad.PdfPig.Content;
using UglyToad.PdfPig.DocumentLayoutAnalysis.TextExtractor;

namespace iTextSharp.text.pdf.parser
{
    public interface ITextExtractionStrategy
    {
        string GetResultantText();
    }

    public class SimpleTextExtractionStrategy : ITextExtractionStrategy
    {
        private readonly StringBuilder _text = new StringBuilder();

        internal void RenderPage(Page page)
        {
            _text.Append(ContentOrderTextExtractor.GetText(page));
        }

        public string GetResultantText()
        {
            return _text.ToString();
        }
    }

    public static class PdfTextExtractor
    {
        public static string GetTextFromPage(PdfReader reader, int pageNumber, ITextExtractionStrategy strategy)
        {
            var simple = strategy as SimpleTextExtractionStrategy;
            if (simple == null) throw new NotSupportedException("Only SimpleTextExtractionStrategy is supported.");
            simple.RenderPage(reader.Document.GetPage(pageNumber));
            return simple.GetResultantText();
        }
    }
}
