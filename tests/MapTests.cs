/*
 * Checks that Main.xaml maps to a Debugging.Main whose IdRefDictionary gives Main_1 for that
 * instance, and that Other.xaml maps to null.
 */
using Xunit;
using static UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083;

public class MapTests
{
    [Fact]
    public void MainXamlGivesTheWorkflowOtherPathsNull()
    {
        var main = Assert.IsType<Debugging.Main>(MapFilePathToActivity("Main.xaml"));
        Assert.Equal("Main_1", main.IdRefDictionary[main]);
        Assert.Null(MapFilePathToActivity("Other.xaml"));
    }
}
