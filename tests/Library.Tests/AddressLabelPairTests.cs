/*
 * Checks that a "label=address" line splits into Label and a numeric Address, and that a line with
 * no '=' throws IndexOutOfRangeException.
 */
using System;
using PluginSystem;
using Xunit;

namespace Library.Tests
{
    public class AddressLabelPairTests
    {
        [Fact]
        public void LineGivesLabelAndAddress()
        {
            var pair = new AddressLabelPair("Sonic=88053");
            Assert.Equal("Sonic", pair.Label);
            Assert.Equal(88053u, pair.Address);
        }

        [Fact]
        public void LineWithoutEqualsThrows()
        {
            Assert.Throws<IndexOutOfRangeException>(() => new AddressLabelPair("Sonic"));
        }
    }
}
