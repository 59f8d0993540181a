/*
 * Checks that clicking row 7's button opens only that row for editing: the button reads 設定, row
 * 7's code and bar become editable, and row 8 stays read-only.
 */
using Xunit;

namespace marketwatcheryahoo.Tests
{
    [Collection("Windows")]
    public class Form1Tests
    {
        [Fact]
        public void RowButtonOpensItsRowForEditing()
        {
            using (var ui = new Ui())
            {
                ui.Button(7).PerformClick();

                Assert.Equal("設定", ui.Button(7).Text);
                Assert.False(ui.Box("code", 7).ReadOnly);
                Assert.True(ui.Number("bar", 7).Enabled);
                Assert.True(ui.Box("code", 8).ReadOnly);
            }
        }
    }
}
