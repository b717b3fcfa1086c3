/*
 * Exercises two forms through their buttons: each test shows a form, fills named text boxes,
 * clicks a button by name and compares the resulting control texts, and the save test also reads
 * the file it appends to.
 */
using System;
using System.IO;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class FormTests
{
    static void Click(Form form, string name) => ((Button)form.Controls[name]).PerformClick();

    [Fact]
    public void StringClickFillsEveryResult()
    {
        var f = new @string.Form1();
        // The form is shown first because PerformClick only raises Click on a control that can be
        // selected.
        f.Show();
        f.Controls["TextString"].Text = " VB Programming";
        Click(f, "Button1");
        string[] names = { "txtLength", "txtUpper", "txtLower", "txtTrim", "txtInsert", "txtRemove", "txtSubstring", "txtIndexOf", "txtIsNumber", "txtReplace" };
        Assert.Equal(new[] { "15", " VB PROGRAMMING", " vb programming", "VB Programming", "I'm studying VB Programming",
            "Programming", "VB", "4", "Error in number", " Visual Basic Programming" }, Array.ConvertAll(names, n => f.Controls[n].Text));
        // With an all-digit input, the IsNumber check passes and the IndexOf search finds nothing.
        f.Controls["TextString"].Text = "12345";
        Click(f, "Button1");
        Assert.Equal("Not found...", f.Controls["txtIndexOf"].Text);
        Assert.Equal("This value is number", f.Controls["txtIsNumber"].Text);
        f.Controls["TextString"].Text = "VB";
        Click(f, "Button1");
        Assert.Equal(new[] { "2", "", "", "Visual Basic" }, Array.ConvertAll(new[] { "txtLength", "txtRemove", "txtSubstring", "txtReplace" }, n => f.Controls[n].Text));
        f.Dispose();
    }

    [Fact]
    public void ComputerSetSavesAppendLinesAndCancelCloses()
    {
        string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
        Directory.CreateDirectory(Path.Combine(folder, "d:"));
        Environment.CurrentDirectory = folder;
        var f = new _9_02.menu1();
        f.Show();
        f.Controls["TextBox4"].Text = "abc";
        // A non-numeric price makes the save fail, and the file read below holds no line for it.
        Assert.ThrowsAny<InvalidCastException>(() => Click(f, "BtnSave"));
        foreach (var set in new[] { new[] { "ThinkPad", "Core i5", "8GB", "25900" }, new[] { "IdeaPad", "Ryzen 5", "16GB", "19990" } })
        {
            for (int i = 0; i < 4; i++) f.Controls["TextBox" + (i + 1)].Text = set[i];
            Click(f, "BtnSave");
            Assert.All(new[] { "TextBox1", "TextBox2", "TextBox3", "TextBox4" }, n => Assert.Equal("", f.Controls[n].Text));
        }
        // Each save appends one line with the three text fields quoted and the price written bare.
        Assert.Equal(new[] { "\"ThinkPad\",\"Core i5\",\"8GB\",25900", "\"IdeaPad\",\"Ryzen 5\",\"16GB\",19990" },
            File.ReadAllLines(Path.Combine(folder, "d:", "comSet.txt")));
        Click(f, "BtnCancel");
        Assert.True(f.IsDisposed);
        // Moves the current directory out of the folder before deleting it.
        Environment.CurrentDirectory = Path.GetTempPath();
        Directory.Delete(folder, true);
    }
}
