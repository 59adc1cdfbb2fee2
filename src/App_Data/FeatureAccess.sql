-- Schema and seed data of the Feature Access page's database (PostgreSQL). Running it again
-- puts every table back to the seed.
DROP TABLE IF EXISTS system_settings, restricted_features, security_admin_roles, feature_access;

CREATE TABLE system_settings (
    fips_mode boolean NOT NULL,
    disable_menus_with_no_access boolean NOT NULL,
    allow_disable_add_pl_wizard boolean NOT NULL,
    hide_rsl_controls boolean NOT NULL,
    session_recording_warning boolean NOT NULL,
    hide_client_buttons_remote_sites boolean NOT NULL,
    css_styling text NOT NULL
);

CREATE TABLE restricted_features (
    field_name text PRIMARY KEY,
    field_value boolean NOT NULL,
    request_guid text
);

CREATE TABLE security_admin_roles (
    user_id text NOT NULL,
    role_name text NOT NULL,
    PRIMARY KEY (user_id, role_name)
);

CREATE TABLE feature_access (
    feature_name text NOT NULL,
    user_id text NOT NULL,
    PRIMARY KEY (feature_name, user_id)
);

INSERT INTO system_settings VALUES (false, false, false, false, false, false,
    'body { font-family: Arial, Helvetica, sans-serif; font-size: 12px; }');

INSERT INTO restricted_features (field_name, field_value) VALUES
    ('ConvertPrivateList', false),
    ('ExportPasswords', false),
    ('ViewEmergency', false),
    ('ChangeSecAdminRoles', false),
    ('MultipleTabs', false);

INSERT INTO security_admin_roles VALUES ('admin', 'PS Menu Access');

INSERT INTO feature_access VALUES
    ('Use Add Password List Wizard', 'admin'),
    ('Record Remote Sessions', 'admin'),
    ('Browser Based Remote Session Launcher', 'admin');
