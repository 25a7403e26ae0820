// Stand-in for ZipStorer, the single-file zip class the Office Designer saves templates with
// (frmOfficeDesigner: Create, Open, EncodeUTF8, AddFile, Close). The work is handed to DotNetZip,
// so the archive is a plain zip that the Office screen reads back with Ionic.Zip.
using System;
using System.IO;
using System.Text;
using Ionic.Zip;

public class ZipStorer
{
    public enum Compression
    {
        Deflate,
    }

    // Entry names are written in UTF-8 where they need it.
    public bool EncodeUTF8;

    private readonly ZipFile zip;
    private readonly string fileName;

    private ZipStorer(ZipFile zip, string fileName)
    {
        this.zip = zip;
        this.fileName = fileName;
    }

    // A new, empty archive carrying the comment; it is written on Close.
    public static ZipStorer Create(string filename, string comment)
    {
        var zip = new ZipFile();
        zip.Comment = comment;
        return new ZipStorer(zip, filename);
    }

    // An existing archive, for adding entries to it.
    public static ZipStorer Open(string filename, FileAccess access)
    {
        ZipFile zip = ZipFile.Read(filename);
        if (zip.Count == 0) zip.Comment = EmptyArchiveComment(filename);
        return new ZipStorer(zip, filename);
    }

    // DotNetZip reads no comment from an archive without entries, such as one Create has just
    // written; it is at the end of the end-of-central-directory record.
    private static string EmptyArchiveComment(string filename)
    {
        byte[] b = File.ReadAllBytes(filename);
        for (int i = b.Length - 22; i >= 0; i--)
            if (b[i] == 0x50 && b[i + 1] == 0x4B && b[i + 2] == 5 && b[i + 3] == 6)
                return Encoding.UTF8.GetString(b, i + 22, b[i + 20] | b[i + 21] << 8);
        return null;
    }

    // Reads the file now, so it may be deleted once the archive is closed.
    public void AddFile(Compression method, string pathname, string filenameInZip, string comment)
    {
        ZipEntry entry = zip.AddEntry(filenameInZip, File.ReadAllBytes(pathname));
        entry.CompressionMethod = CompressionMethod.Deflate;
        entry.Comment = comment;
        entry.LastModified = File.GetLastWriteTime(pathname);
    }

    public void Close()
    {
        if (EncodeUTF8)
        {
            zip.AlternateEncoding = Encoding.UTF8;
            zip.AlternateEncodingUsage = ZipOption.AsNecessary;
        }
        zip.Save(fileName);
        zip.Dispose();
    }
}
