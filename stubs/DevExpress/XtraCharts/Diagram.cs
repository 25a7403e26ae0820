// Stands in for DevExpress XtraCharts (diagrams, axes, legend), written from the program's calls.
using System.ComponentModel;

namespace DevExpress.XtraCharts
{
    public enum AggregateFunction { None }

    public enum ScaleMode { Automatic }

    public partial class Diagram : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Arguments along X, values up Y.</summary>
    public partial class XYDiagram : Diagram
    {
        public XYDiagram()
        {
            AxisX = new AxisX();
            AxisY = new AxisY();
        }

        public AxisX AxisX { get; private set; }
        public AxisY AxisY { get; private set; }
    }

    /// <summary>Holds a pie's rotation as the designer gives it; the pie is drawn flat.</summary>
    public partial class SimpleDiagram3D : Diagram
    {
        public string RotationMatrixSerializable { get; set; }
    }

    public partial class AxisBase
    {
        public AxisBase()
        {
            WholeRange = new WholeAxisRange();
            DateTimeScaleOptions = new DateTimeScaleOptions();
        }

        public string VisibleInPanesSerializable { get; set; }
        public WholeAxisRange WholeRange { get; private set; }
        public DateTimeScaleOptions DateTimeScaleOptions { get; private set; }
    }

    public partial class AxisX : AxisBase { }

    public partial class AxisY : AxisBase { }

    public partial class WholeAxisRange
    {
        /// <summary>When set, the value axis always reaches down (or up) to zero.</summary>
        public bool AlwaysShowZeroLevel { get; set; } = true;
    }

    public partial class DateTimeScaleOptions
    {
        public AggregateFunction AggregateFunction { get; set; }
        public ScaleMode ScaleMode { get; set; }
    }

    public partial class Legend
    {
        public string Name { get; set; }
    }
}
