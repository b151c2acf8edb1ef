using Xunit;

// The tests drive one WinForms program and its saved settings: they run one at a time.
[assembly: CollectionBehavior(DisableTestParallelization = true)]
