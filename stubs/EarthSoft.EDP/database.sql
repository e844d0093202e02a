-- Schema of the stand-in database (SQLite) for the host's database: only the tables and columns
-- that the QuareRex handler and the host stand-in read.
create table dt_flow (
    facility_id integer not null,
    sys_loc_code text not null,
    measurement_start_date text not null,
    power_coefficient_a real,
    power_coefficient_b real,
    y_intercept_c real
);

create table dt_survey (
    facility_id integer not null,
    survey_id integer not null,
    subfacility_code text,
    survey_type text,
    survey_date text,
    primary key (facility_id, survey_id)
);

create table dt_survey_observ (
    survey_observ_id integer primary key,
    facility_id integer not null,
    survey_id integer not null,
    observ_number text,
    category text
);

create table rt_sample_type (
    sample_type_code text primary key,
    needs_parent_sample text
);

create table rt_unit_conversion_factor (
    unit_from text not null,
    unit_to text not null,
    conversion_factor real not null,
    primary key (unit_from, unit_to)
);
