# Sourced by start.sh and test.sh: builds everything, then sets up the stand-ins (README).
set -e
cd "$(dirname "${BASH_SOURCE[0]}")/.."
dotnet build -nologo -v quiet BeginnerCollege.slnx
export MONO_IOMAP=all
# Internet Explorer stand-in, on PATH under the literal name that the help menus start; Mono
# looks that name up on PATH, then starts it with the backslashes turned to slashes.
chmod +x stubs/iexplore/bin/Debug/net48/iexplore.exe
mkdir -p 'stubs/iexplore/bin/path/Internet Explorer'
ln -sf ../Debug/net48/iexplore.exe 'stubs/iexplore/bin/path/\Internet Explorer\iexplore.exe'
ln -sf ../../Debug/net48/iexplore.exe 'stubs/iexplore/bin/path/Internet Explorer/iexplore.exe'
export PATH="$PWD/stubs/iexplore/bin/path:$PATH"
# SQL Server stand-in, in the background until the script ends, at the port that app.config names.
mono stubs/SqlServer/bin/Debug/net48/SqlServer.exe src/bin/Debug/net48/part.exe.config > stubs/SqlServer/bin/log 2>&1 &
sqlserver=$!
trap 'kill $sqlserver 2>/dev/null' EXIT
until grep -q listening stubs/SqlServer/bin/log; do
  kill -0 $sqlserver 2>/dev/null || { cat stubs/SqlServer/bin/log; exit 1; }
  sleep 0.2
done
