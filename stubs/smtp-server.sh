# Starts the SMTP stand-in (smtp_server.py) in the background for the shell that sources it, with a
# fresh self-signed certificate for localhost that Mono trusts for this run only, and points the
# given program config's SmtpHost setting at this machine. The server stops when the shell exits.
# Usage: . stubs/smtp-server.sh FOLDER CONFIG
mailbox="$1"
run_dir="$(mktemp -d)"
openssl req -x509 -newkey rsa:2048 -nodes -days 2 -subj /CN=localhost -addext subjectAltName=DNS:localhost \
    -keyout "$run_dir/key.pem" -out "$run_dir/cert.pem" 2>/dev/null
# Mono's certificate store for the current user lies under XDG_CONFIG_HOME.
export XDG_CONFIG_HOME="$run_dir/config"
cert-sync --quiet --user "$run_dir/cert.pem"
/usr/bin/python3 "$(dirname "${BASH_SOURCE[0]}")/smtp_server.py" "$mailbox" "$run_dir/cert.pem" "$run_dir/key.pem" &
smtp_server=$!
trap 'kill $smtp_server 2>/dev/null' EXIT
until (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null; do kill -0 $smtp_server || exit 1; sleep 0.2; done
sed -i 's|<value>smtp.gmail.com</value>|<value>localhost</value>|' "$2"
