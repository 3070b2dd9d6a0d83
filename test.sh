#!/bin/bash
# Builds the library, both demos and the three test projects, then runs the tests under Xvfb with mono.
set -e
cd "$(dirname "$0")"
dotnet build Magnetic.sln
packages=$(dotnet nuget locals global-packages -l | sed 's/^global-packages: *//')
xvfb-run -a mono "$packages/xunit.runner.console/2.9.3/tools/net472/xunit.console.exe" \
  JalveVex.Windows.Forms.Magnetic.Tests/bin/Debug/net48/JalveVex.Windows.Forms.Magnetic.Tests.dll \
  MagneticControlsDemo.Tests/bin/Debug/net48/MagneticControlsDemo.Tests.dll \
  MagneticTransparencyDemo.Tests/bin/Debug/net48/MagneticTransparencyDemo.Tests.dll
