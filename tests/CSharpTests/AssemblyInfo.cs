using Xunit;

// The forms share one Windows Forms driver and tests change the current directory.
[assembly: CollectionBehavior(DisableTestParallelization = true)]
