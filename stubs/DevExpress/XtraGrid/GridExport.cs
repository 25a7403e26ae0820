// Stands in for DevExpress XtraGrid's export (GridControl.ExportToXlsx / ExportToXls): writes the grid's
// captions and rows as an Office Open XML workbook (.xlsx) or as an XML Spreadsheet 2003 file (.xls).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Security;
using System.Text;

namespace DevExpress.XtraGrid
{
    /// <summary>
    /// Writes a Sheet to disk: the captions first, then each data row. It has two formats, a
    /// minimal one-sheet xlsx package built from XML strings and zipped, or an XML Spreadsheet 2003
    /// document. Strings and nulls become text cells, and other values become numbers in invariant
    /// culture. No styles or column widths are written, whereas DevExpress exports keep the grid's
    /// appearance.
    /// </summary>
    internal static class GridExport
    {
        internal sealed class Sheet
        {
            public List<string> Captions = new List<string>();
            public List<List<object>> Rows = new List<List<object>>();
        }

        static string Esc(object text) => SecurityElement.Escape(Convert.ToString(text, CultureInfo.InvariantCulture) ?? "");

        static string Number(object value) => Convert.ToString(value, CultureInfo.InvariantCulture);

        static IEnumerable<List<object>> AllRows(Sheet sheet)
        {
            yield return sheet.Captions.ConvertAll(c => (object)c);
            foreach (var r in sheet.Rows) yield return r;
        }

        static string CellName(int column, int row)
        {
            var name = "";
            for (int c = column + 1; c > 0; c = (c - 1) / 26) name = (char)('A' + (c - 1) % 26) + name;
            return name + (row + 1);
        }

        internal static void ToXlsx(Sheet sheet, string path)
        {
            var data = new StringBuilder();
            int r = 0;
            foreach (var row in AllRows(sheet))
            {
                data.Append("<row r=\"").Append(r + 1).Append("\">");
                for (int c = 0; c < row.Count; c++)
                {
                    var v = row[c];
                    if (v is string || v == null)
                        data.Append("<c r=\"").Append(CellName(c, r)).Append("\" t=\"inlineStr\"><is><t xml:space=\"preserve\">").Append(Esc(v)).Append("</t></is></c>");
                    else
                        data.Append("<c r=\"").Append(CellName(c, r)).Append("\"><v>").Append(Number(v)).Append("</v></c>");
                }
                data.Append("</row>");
                r++;
            }
            var parts = new Dictionary<string, string>
            {
                ["[Content_Types].xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\">"
                    + "<Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/>"
                    + "<Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/>"
                    + "<Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>",
                ["_rels/.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\">"
                    + "<Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>",
                ["xl/workbook.xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\">"
                    + "<sheets><sheet name=\"Sheet\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>",
                ["xl/_rels/workbook.xml.rels"] = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\">"
                    + "<Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>",
                ["xl/worksheets/sheet1.xml"] = "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>"
                    + data + "</sheetData></worksheet>",
            };
            using (var file = File.Create(path))
            using (var zip = new ZipArchive(file, ZipArchiveMode.Create))
                foreach (var part in parts)
                    using (var w = new StreamWriter(zip.CreateEntry(part.Key).Open(), new UTF8Encoding(false)))
                        w.Write(part.Value);
        }

        internal static void ToSpreadsheetXml(Sheet sheet, string path)
        {
            var x = new StringBuilder();
            x.Append("<?xml version=\"1.0\"?><?mso-application progid=\"Excel.Sheet\"?>")
             .Append("<Workbook xmlns=\"urn:schemas-microsoft-com:office:spreadsheet\" xmlns:ss=\"urn:schemas-microsoft-com:office:spreadsheet\">")
             .Append("<Worksheet ss:Name=\"Sheet\"><Table>");
            foreach (var row in AllRows(sheet))
            {
                x.Append("<Row>");
                foreach (var v in row)
                {
                    if (v is string || v == null) x.Append("<Cell><Data ss:Type=\"String\">").Append(Esc(v)).Append("</Data></Cell>");
                    else x.Append("<Cell><Data ss:Type=\"Number\">").Append(Number(v)).Append("</Data></Cell>");
                }
                x.Append("</Row>");
            }
            x.Append("</Table></Worksheet></Workbook>");
            File.WriteAllText(path, x.ToString(), new UTF8Encoding(false));
        }
    }
}
