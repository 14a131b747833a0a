#!/bin/sh
# Builds and starts the widget under Mono. Mono keeps HKCU under ~/.mono/registry, where the Run
# key that Windows always has does not exist until it is made; MONO_IOMAP=all lets the code's
# backslash paths work.
cd "$(dirname "$0")" || exit 1
dotnet build src -nologo -v q || exit 1
mkdir -p "$HOME/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"
MONO_IOMAP=all exec mono src/bin/Debug/net48/widgets.exe "$@"
