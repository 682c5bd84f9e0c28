// Plain stand-in for Crystal Reports (CrystalDecisions.Shared and CrystalDecisions.ReportSource)
// for this program: the margin, export and cache types the program's report classes name.
// See Engine.cs for what the stand-in does.
using System;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Shared
{
    /// <summary>Page margins in twips (1440 an inch).</summary>
    public struct PageMargins
    {
        public int leftMargin;
        public int topMargin;
        public int rightMargin;
        public int bottomMargin;

        public PageMargins(int leftMargin, int topMargin, int rightMargin, int bottomMargin)
        {
            this.leftMargin = leftMargin;
            this.topMargin = topMargin;
            this.rightMargin = rightMargin;
            this.bottomMargin = bottomMargin;
        }
    }

    /// <summary>The formats a report can be exported to; the stand-in writes plain CSV text for each.</summary>
    public enum ExportFormatType
    {
        PortableDocFormat, Text, CharacterSeparatedValues
    }

    /// <summary>Named by the generated report classes' toolbox attribute.</summary>
    public class ExportOptions
    {
    }

    /// <summary>A viewer request, handed to ICachedReport.GetCustomizedCacheKey.</summary>
    public class RequestContext
    {
    }
}

namespace CrystalDecisions.ReportSource
{
    /// <summary>A component that makes a report on demand (the generated Cached... classes).</summary>
    public interface ICachedReport
    {
        bool IsCacheable { get; set; }
        bool ShareDBLogonInfo { get; set; }
        TimeSpan CacheTimeOut { get; set; }
        ReportDocument CreateReport();
        string GetCustomizedCacheKey(CrystalDecisions.Shared.RequestContext request);
    }

    public static class CachedReportConstants
    {
        public static readonly TimeSpan DEFAULT_TIMEOUT = TimeSpan.FromHours(48);
    }
}
