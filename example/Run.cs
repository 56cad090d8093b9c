/*
 * Prints the full type name of the workflow mapped from the first argument's path, or a
 * no-workflow message.
 */
#:project ../003_UiPath/src
var activity = UiPath.MapFilePathToActivity_93063903935340c8aab522ec692cb083.MapFilePathToActivity(args[0]);
Console.WriteLine(activity?.GetType().FullName ?? $"No workflow at {args[0]}");
