/*
 * Turns a workflow file path into a new activity instance, or null when the path is unknown.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            // Matching is exact and case-sensitive.
            switch (relativePath)
            {
                case @"Main.xaml":
                    // Creates the type from the named assembly and unwraps the returned handle;
                    // the cast throws if the type is not an Activity.
                    return (Activity)Activator.CreateInstance("Debugging_Main", "Debugging.Main").Unwrap();
                default:
                    return null;
            }
        }
    }
}
