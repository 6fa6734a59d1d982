/*
 * Checks that calls on an AxTeeChartFrm whose ActiveX control was never created throw
 * InvalidActiveXStateException with text naming the called member.
 */
using System;
using System.Windows.Forms;
using AxTeeChart5VBCtl;
using Xunit;

public class AxTeeChartFrmTests
{
    [Fact]
    public void EachCallBeforeTheControlExistsThrowsNamingItself()
    {
        AxTeeChartFrm chart = new AxTeeChartFrm();
        Action[] calls =
        {
            () => chart.MySaveToFile("dir", "chart.bmp"),
            () => chart.ChangeBackDrop("back.bmp"),
            () => chart.MyStreamChart(0),
            () => chart.set_SaveFile("dir", "chart.bmp"),
        };
        // Names pair with calls by index, so a new call needs its name at the same position here.
        string[] names = { "MySaveToFile", "ChangeBackDrop", "MyStreamChart", "set_SaveFile" };
        for (int i = 0; i < calls.Length; i++)
        {
            AxHost.InvalidActiveXStateException e = Assert.Throws<AxHost.InvalidActiveXStateException>(calls[i]);
            Assert.Contains(names[i], e.ToString());
        }
    }
}
