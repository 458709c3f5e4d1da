using System;
using System.ComponentModel;

namespace Prinelix.LinearGauge
{
    /// <summary>
    /// Let the designer show each format object as an expandable property.
    /// </summary>
    public class BarFormatConverter : ExpandableObjectConverter
    {}

    public class IndexFormatConverter : ExpandableObjectConverter
    {}

    public class NeedleFormatConverter : ExpandableObjectConverter
    {}

    public class SpacingsConverter : ExpandableObjectConverter
    {}

    public class TextFormatConverter : ExpandableObjectConverter
    {}
}
