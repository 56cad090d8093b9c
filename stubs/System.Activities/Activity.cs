// Plain stand-in for the workflow runtime's base activity, which no registry here serves.
namespace System.Activities
{
    public abstract class Activity
    {
    }
}
