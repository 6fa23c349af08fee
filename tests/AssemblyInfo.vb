' Forms created by parallel tests crash the Mono test host.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
