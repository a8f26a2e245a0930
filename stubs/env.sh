# Sourced by stubs/start and tests/run: builds the program and the User32 stand-in, puts stubs/
# first on PATH and LD_LIBRARY_PATH, and creates the registry's Run key in Mono's registry.
root=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
gcc -shared -fPIC -O2 -o "$root/stubs/libUser32.dll.so" "$root/stubs/user32.c" -lX11 -lpthread || return 1
dotnet build "$root/src" -nologo -v q || return 1
exe="$root/src/bin/Debug/net48/AutomaticShutdownN.exe"
export PATH="$root/stubs:$PATH" LD_LIBRARY_PATH="$root/stubs${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}" MONO_IOMAP=all
mkdir -p ~/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run
