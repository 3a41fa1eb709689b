# Sourced by start/run.sh and run-tests.sh from the repo's top folder: gives the client library a
# Windows account to offer (the sign-in stand-in accepts any) and, unless a SQL Server stand-in is
# listening already, starts one on the data folder $1 (emptied first when $2 is "fresh"; RALLANIA
# is made from 002_MohasebS/src/RALLANIA.sql on its first start) and stops it when the caller ends.
export NTLM_USER_FILE=$PWD/$(dirname "$1")/ntlm_users
mkdir -p "$(dirname "$1")"
echo "$(hostname):$(whoami):mohaseb" > $NTLM_USER_FILE
export MONO_IOMAP=all
if ! (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null; then
  [ "$2" != fresh ] || rm -rf "$1"
  mono stubs/SqlServer/bin/Debug/SqlServer.exe "$1" 002_MohasebS/src/RALLANIA.sql &
  SERVER=$!
  trap 'kill $SERVER 2>/dev/null' EXIT
  for i in $(seq 50); do (exec 3<>/dev/tcp/127.0.0.1/1433) 2>/dev/null && break; sleep 0.2; done
fi
