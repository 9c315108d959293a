// Stand-in for the Crystal Reports engine (a report renderer, not rebuilt here): a report keeps
// the parameter values that the program sets on it, so that the viewer stand-in can show them.
// The .rpt designs are neither read nor rendered.
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        readonly ParameterFieldDefinitions parameters = new ParameterFieldDefinitions();

        public ReportDefinition ReportDefinition { get; } = new ReportDefinition();
        public DataDefinition DataDefinition => new DataDefinition(parameters);

        /// <summary>Sets the value of the named parameter, adding it the first time.</summary>
        public void SetParameterValue(string name, object value)
        {
            var field = parameters.FirstOrDefault(p => p.Name == name);
            if (field == null) parameters.Add(field = new ParameterField(name));
            field.Value = value;
        }
    }

    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
        public virtual string FullResourceName { get; set; }
    }

    public class ReportDefinition
    {
        public Sections Sections { get; } = new Sections();
    }

    /// <summary>The sections of the report design; one stands for each index asked for.</summary>
    public class Sections
    {
        readonly Dictionary<int, Section> sections = new Dictionary<int, Section>();

        public Section this[int index] =>
            sections.TryGetValue(index, out var s) ? s : sections[index] = new Section();
    }

    public class Section
    {
    }

    public class DataDefinition
    {
        internal DataDefinition(ParameterFieldDefinitions parameters) { ParameterFields = parameters; }

        public ParameterFieldDefinitions ParameterFields { get; }
    }

    /// <summary>The report's parameters, in the order they were first set.</summary>
    public class ParameterFieldDefinitions : List<IParameterField>
    {
    }

    class ParameterField : IParameterField
    {
        public ParameterField(string name) { Name = name; }
        public string Name { get; }
        public object Value { get; set; }
    }
}

namespace CrystalDecisions.Shared
{
    public interface IParameterField
    {
        string Name { get; }
        object Value { get; set; }
    }

    public class ExportOptions
    {
    }

    public class RequestContext
    {
    }
}

namespace CrystalDecisions.ReportSource
{
    using System;
    using CrystalDecisions.CrystalReports.Engine;

    public interface ICachedReport
    {
        bool IsCacheable { get; set; }
        bool ShareDBLogonInfo { get; set; }
        TimeSpan CacheTimeOut { get; set; }
        ReportDocument CreateReport();
        string GetCustomizedCacheKey(RequestContext request);
    }

    public static class CachedReportConstants
    {
        public static readonly TimeSpan DEFAULT_TIMEOUT = TimeSpan.FromMinutes(10);
    }
}
