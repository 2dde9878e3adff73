using BriraRa;
using NUnit.Framework;

namespace CSharpTests
{
    // The controller reads Name, Required and DefaultValue of each WWCOETFParameter on a command.
    [TestFixture]
    public class WWCOETFParameterTests
    {
        [Test]
        public void EachConstructorLeavesTheFieldsItDoesNotSet()
        {
            var none = new WWCOETFParameter();
            Assert.That(new object[] { none.Name, none.Required, none.DefaultValue }, Is.EqualTo(new object[] { "", true, "" }));

            var optional = new WWCOETFParameter("count", false);
            Assert.That(new object[] { optional.Name, optional.Required, optional.DefaultValue }, Is.EqualTo(new object[] { "count", false, "" }));

            // A default alone does not make the parameter optional.
            var withDefault = new WWCOETFParameter("size", "10");
            Assert.That(new object[] { withDefault.Name, withDefault.Required, withDefault.DefaultValue }, Is.EqualTo(new object[] { "size", true, "10" }));

            var all = new WWCOETFParameter("flag", false, "True");
            Assert.That(new object[] { all.Name, all.Required, all.DefaultValue }, Is.EqualTo(new object[] { "flag", false, "True" }));
        }
    }
}
