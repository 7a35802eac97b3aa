#!/usr/bin/env bash
# Mail servers the ObdaBex.Utilities tests talk to, started on 127.0.0.1 from Debian's packages:
#   Postfix  SMTP 10025 (STARTTLS offered, AUTH through Dovecot), SMTPS 10465
#   Dovecot  POP3 10110, POP3S 10995, IMAP 10143, IMAPS 10993, LMTP 10024 (Postfix delivers to it)
# Mail domain centry.test; any user name logs in with the password "centry-test", and its mailbox
# is made on first use (Maildir under /var/lib/centry-mailtest/mail/<user>), so each test takes a
# fresh name. TLS uses a self-signed certificate for localhost made here, put into Mono's machine
# store of trusted certificates (Mono checks the name, not the address: connect to "localhost").
# Own instances with their own configuration below /var/lib/centry-mailtest: /etc/postfix and
# /etc/dovecot are left alone. Installs what is missing, then returns once every port answers; a
# second run with everything up returns at once.
set -euo pipefail

STATE=/var/lib/centry-mailtest
PORTS="10024 10025 10026 10110 10143 10465 10993 10995"

listening() {
    local p
    for p in $PORTS; do
        (exec 3<>"/dev/tcp/127.0.0.1/$p") 2>/dev/null || return 1
    done
}

installed() {
    [ -x /usr/sbin/postfix ] && [ -x /usr/sbin/dovecot ] && [ -x /usr/lib/dovecot/imap ] &&
        [ -x /usr/lib/dovecot/pop3 ] && [ -x /usr/lib/dovecot/lmtp ] && command -v openssl >/dev/null
}

# The file Mono's TLS looks the certificate up by: its subject hash, in new-certs/Trust.
mono_trust() {
    echo "/usr/share/.mono/new-certs/Trust/$(openssl x509 -hash -noout -in "$STATE/cert.pem" 2>/dev/null).0"
}

if installed && listening && [ -s "$(mono_trust)" ]; then exit 0; fi

if ! installed; then
    # Keep the packages' own services from starting with their default configuration.
    policy=""
    if [ ! -e /usr/sbin/policy-rc.d ]; then
        policy=/usr/sbin/policy-rc.d
        printf '#!/bin/sh\nexit 101\n' >"$policy" && chmod +x "$policy"
    fi
    echo "postfix postfix/main_mailer_type select No configuration" | debconf-set-selections
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq --no-install-recommends \
        postfix dovecot-core dovecot-imapd dovecot-pop3d dovecot-lmtpd openssl </dev/null >/dev/null
    if [ -n "$policy" ]; then rm -f "$policy"; fi
fi

mkdir -p "$STATE/mail" "$STATE/dovecot-run" "$STATE/postfix" "$STATE/postfix-queue" "$STATE/postfix-data"
chown mail:mail "$STATE/mail"
chown postfix "$STATE/postfix-data"

if [ ! -s "$STATE/cert.pem" ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=localhost" \
        -addext "subjectAltName=DNS:localhost,IP:127.0.0.1" \
        -keyout "$STATE/key.pem" -out "$STATE/cert.pem" 2>/dev/null
    chmod 600 "$STATE/key.pem"
fi
mkdir -p "$(dirname "$(mono_trust)")" && cp "$STATE/cert.pem" "$(mono_trust)"

cat >"$STATE/dovecot.conf" <<EOF
instance_name = centry-mailtest
base_dir = $STATE/dovecot-run
state_dir = $STATE/dovecot-state
protocols = imap pop3 lmtp
listen = 127.0.0.1
log_path = $STATE/dovecot.log
ssl = yes
ssl_cert = <$STATE/cert.pem
ssl_key = <$STATE/key.pem
disable_plaintext_auth = no
auth_mechanisms = plain login
# Wrong passwords are part of the tests: no answer delay, and no penalty for the loopback address
# (the penalty needs anvil's auth-penalty socket, left out below).
auth_failure_delay = 0
first_valid_uid = $(id -u mail)
mail_location = maildir:$STATE/mail/%n
passdb {
  driver = static
  args = password=centry-test
}
userdb {
  driver = static
  args = uid=mail gid=mail home=$STATE/mail/%n
}
service imap-login {
  inet_listener imap {
    port = 10143
  }
  inet_listener imaps {
    port = 10993
    ssl = yes
  }
}
service pop3-login {
  inet_listener pop3 {
    port = 10110
  }
  inet_listener pop3s {
    port = 10995
    ssl = yes
  }
}
service lmtp {
  inet_listener lmtp {
    address = 127.0.0.1
    port = 10024
  }
}
service auth {
  inet_listener {
    address = 127.0.0.1
    port = 10026
  }
}
service anvil {
  unix_listener anvil-auth-penalty {
    mode = 0
  }
}
protocol lmtp {
  auth_username_format = %n
}
EOF

cat >"$STATE/postfix/main.cf" <<EOF
compatibility_level = 3.6
queue_directory = $STATE/postfix-queue
data_directory = $STATE/postfix-data
command_directory = /usr/sbin
daemon_directory = /usr/lib/postfix/sbin
shlib_directory = /usr/lib/postfix
meta_directory = /etc/postfix
mail_owner = postfix
setgid_group = postdrop
myhostname = mail.centry.test
mydomain = centry.test
myorigin = centry.test
mydestination =
local_recipient_maps =
alias_maps =
alias_database =
inet_interfaces = 127.0.0.1
inet_protocols = ipv4
mynetworks = 127.0.0.0/8
relay_domains =
virtual_mailbox_domains = centry.test
virtual_transport = lmtp:inet:127.0.0.1:10024
smtpd_sasl_auth_enable = yes
smtpd_sasl_type = dovecot
smtpd_sasl_path = inet:127.0.0.1:10026
smtpd_tls_cert_file = $STATE/cert.pem
smtpd_tls_key_file = $STATE/key.pem
smtpd_tls_security_level = may
smtpd_relay_restrictions = permit_mynetworks permit_sasl_authenticated reject_unauth_destination
maillog_file = $STATE/postfix.log
biff = no
EOF

cat >"$STATE/postfix/master.cf" <<EOF
127.0.0.1:10025 inet n - n - - smtpd
127.0.0.1:10465 inet n - n - - smtpd -o smtpd_tls_wrappermode=yes
pickup    unix n - n 60 1 pickup
cleanup   unix n - n - 0 cleanup
qmgr      unix n - n 300 1 qmgr
tlsmgr    unix - - n 1000? 1 tlsmgr
rewrite   unix - - n - - trivial-rewrite
bounce    unix - - n - 0 bounce
defer     unix - - n - 0 bounce
trace     unix - - n - 0 bounce
verify    unix - - n - 1 verify
flush     unix n - n 1000? 0 flush
proxymap  unix - - n - - proxymap
smtp      unix - - n - - smtp
relay     unix - - n - - smtp
showq     unix n - n - - showq
error     unix - - n - - error
retry     unix - - n - - error
discard   unix - - n - - discard
lmtp      unix - - n - - lmtp
anvil     unix - - n - 1 anvil
scache    unix - - n - 1 scache
postlog   unix-dgram n - n - 1 postlogd
EOF

mkdir -p "$STATE/dovecot-state"
# Reload a running instance (its pid file names a live dovecot), else start one.
pid=$(cat "$STATE/dovecot-run/master.pid" 2>/dev/null || true)
if [ -n "$pid" ] && [ "$(cat "/proc/$pid/comm" 2>/dev/null)" = dovecot ]; then
    dovecot -c "$STATE/dovecot.conf" reload
else
    dovecot -c "$STATE/dovecot.conf"
fi

if postfix -c "$STATE/postfix" status >/dev/null 2>&1; then
    postfix -c "$STATE/postfix" reload >/dev/null 2>&1
else
    postfix -c "$STATE/postfix" start >/dev/null 2>&1 || { postfix -c "$STATE/postfix" check; exit 1; }
fi

for _ in $(seq 1 100); do
    if listening; then exit 0; fi
    sleep 0.2
done
echo "services.sh: the mail servers did not come up; see $STATE/dovecot.log and $STATE/postfix.log" >&2
exit 1
