' The device stand-in keeps what is written to it, so tests that talk to it run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
