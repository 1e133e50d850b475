/*
 * Pairs an untyped element object with its element type and index string; the constructor fills
 * all three public fields.
 */
using System.Runtime.CompilerServices;

namespace Bradaza.Html
{
    public class HTMLElement
    {
        public HTMLElemntType ElementType;
        public string ElementIndex;
        public object Element;

        public HTMLElement(HTMLElemntType eleType, string eleIndex, object ele)
        {
            ElementType = eleType;
            ElementIndex = eleIndex;
            // GetObjectValue copies a boxed value type, so this field holds its own copy rather
            // than sharing the caller's box.
            Element = RuntimeHelpers.GetObjectValue(ele);
        }
    }
}
